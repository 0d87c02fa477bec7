Option Compare Text

''' <summary>
''' Partial class: the designer half declares the controls, and this half holds the state they
''' share, such as the open package, the profile reader and the load flags.
''' </summary>
Public Class PackageExplorer

    Public GamerTag As String
    Public ExtractPath As String
    Public IsWindows7 As Boolean
    Public IsAccount As Boolean
    Public Package As PackageX.FileSystems.STFS.STFSContentPackage
    Public PackageFileName As String
    Public PackageFilePath As String
    Public AccountPackage As PackageX.FileFormats.GamerProfile
    Public ProfileData As Byte()
    Public ISLIVEorPIRS As Boolean
    Public GameTitles As Dictionary(Of String, String)
    Public GameAchInfo As Dictionary(Of String, String)
    Public GameLastPlayedTime As Dictionary(Of String, DateTime)
    Public IsTheme As Boolean
    Public IO As PackageX.IO.EndianIO
    Public ErrorOnLoad As Boolean

    Public TitleName As String
    Public FileDetails As String
    Public ModFile As Boolean
    Public Loading As Boolean
    Public ModdableTitleIDs As Dictionary(Of String, String)
    Public FileFromUSB As Boolean

    ''' <summary>
    ''' The fields from here on are Friend, so only code in this assembly can reach them, unlike the
    ''' Public fields above, which any caller can read or set.
    ''' </summary>
    Friend mainfileloaded As Boolean
    Friend Conloaded As Boolean
    Friend GetBackCheck As Boolean
    Friend RepCheck As Boolean
    Friend NoobCheck As Boolean
    Friend BadgeCheck As Boolean
    Friend PreCheck As Boolean
    Friend Connected As Boolean = False
    Friend Action As Integer
    Friend JTAG As Integer
    Friend MPW As Integer
    Friend RF As Integer
    Friend Mode As Integer
    Friend Con As PackageX.IO.Xbox360IO
    Friend DGPD As PackageX.Profile.DashGPD
    Friend NumberofGames As Integer
    Friend TotalGamerscore As Integer
    Friend TotalGamerscorePossible As Integer
    Friend ConsoleTypes As String()
    Friend PlatOffsets As Dictionary(Of Integer, Integer)
    Friend DetailedGames As List(Of ListViewItem)
    Friend advancedSearchDone As Boolean
    Friend gamesDone As Boolean
    Friend avatarDone As Boolean
    Friend PetalNumbers As Dictionary(Of Integer, String)
    Friend BackCheck As Boolean()
    Friend TOPLEVELToSearch As Dictionary(Of Integer, String)
    Friend Exts As ImageList
    Friend ISTITLEUPDATE As Dictionary(Of Integer, String)

    ''' <summary>
    ''' Opens the package at PackagePath, over the form that asked for it, and lists its files.
    ''' </summary>
    Public Sub New(ByVal PackagePath As String, ByVal Owner As Form)
        InitializeComponent()
        Me.Owner = Owner
        Package = New PackageX.FileSystems.STFS.STFSContentPackage(PackagePath)
        For Each FileName As String In Package.FileNames
            FileContentsListView.Items.Add(FileName)
        Next
    End Sub

#Region " Package Types "

    ''' <summary>
    ''' The members are given explicit numbers from 0 to 3, so each kind keeps a fixed integer value
    ''' that can be stored or compared directly.
    ''' </summary>
    Enum STFSType
        [CON] = 0
        [LIVE] = 1
        [PIRS] = 2
        [Unknown] = 3
    End Enum
#End Region

    ''' <summary>
    ''' Packs two values into one Integer: type is shifted left five bits, and Value fills the low
    ''' five. For type 2 and Value 3, 2 &lt;&lt; 5 is 64, and 64 Or 3 gives 67. Value must stay
    ''' within 0 to 31. A larger one, such as 40, sets bit 5 itself, so type 1 with Value 40 gives
    ''' 40, the same as type 0 with Value 40.
    ''' </summary>
    Private Shared Function MakeAchievementSpecialTriggerValue(ByVal type As Integer, ByVal Value As Integer) As Integer
        Return ((type << 5) Or Value)
    End Function

End Class
