Option Compare Text
Imports System.IO
Imports Xbox_360_Tools_Infinity.Memory
Imports Xbox_360_Tools_Infinity.Functions
Imports System.Environment
Imports PackageX.XContent.Live

''' <summary>
''' Form keeping an STFS package, its stream and many String fields, with no numeric fields; its
''' designer half adds integer inputs for money, points, casino chips and Ibiza and Hawaii zones,
''' each paired with a max checkbox.
''' </summary>
Public Class TestDriveUnlimited2

    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Dim SaveName As String
    Dim SaveFile As String
    Dim SaveNumber As String
    Dim IbizaLevel As String
    Dim IbizaZone1 As String
    Dim IbizaZone2 As String
    Dim MoneyAmount As String
    Dim CollectionsPoints As String
    Dim STFile As PackageX.FileSystems.STFS.STFSContentPackage
    Dim STFstream As Stream
    Dim Game As String
    Dim Developer As String
    Dim StatusFilter As String
    Dim GameChasing As String
    Dim ProfileStatus As String

End Class
