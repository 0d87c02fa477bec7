Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Public Class PortalStillAlive
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend PlayerPath As String
    Friend AppPath As String
    ''' <summary>
    ''' Form-level fields, so the package and the stream in oms outlive any single method call.
    ''' </summary>
    Friend Player As STFSContentPackage
    Friend oms As Stream
End Class
