Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports PackageX.Profile
Public Class PlantsVsZombies
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend GameSTFS As STFSContentPackage
    Friend oms As Stream
    Friend PlayerPath As String
    ''' <summary>
    ''' Holds a GameGPD from PackageX.Profile beside the STFS package; Key is a Long that stays zero
    ''' until assigned.
    ''' </summary>
    Friend GameGpd As PackageX.Profile.GameGPD
    Friend Key As Long
End Class
