Option Compare Text

Imports PackageX.FileSystems.STFS
Imports System.IO
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports Xbox_360_Tools_Infinity.FunctionsX

Partial Public Class _50_Cent_BotS
    ''' <summary>
    ''' A plain holder with public fields; a new instance has zero for the offset and the count and
    ''' Nothing for GrenadeName.
    ''' </summary>
    Public Class Grenade
        Public InfiniteOffset As Long
        Public Infinite As Integer
        Public GrenadeName As String
    End Class
    ''' <summary>
    ''' It keeps two clip counts and two ammo counts, with one offset for each kind; nothing in this
    ''' class ties Clips2 or Ammo2 to Clips or Ammo.
    ''' </summary>
    Public Class Gun
        Public InfiniteClip As Boolean
        Public ClipsOffset As Long
        Public AmmoOffset As Long
        Public Clips As Integer
        Public Clips2 As Integer
        Public Ammo As Integer
        Public Ammo2 As Integer
        Public GunName As String
    End Class
#Region "Variables"
    Public FileFromUSB As Boolean
    Friend GunOff As Long
    Friend SaveFile As PackageX.FileSystems.STFS.STFSContentPackage
    Friend SaveGames As Stream
    Friend OpenedFile As String
    Friend XP As Boolean
    ''' <summary>
    ''' Both lists are Nothing until they are created, and each holds references, so changing a Gun
    ''' taken from Weapons changes the listed one.
    ''' </summary>
    Friend Weapons As List(Of Gun)
    Friend Grenades As List(Of Grenade)

#End Region
End Class
