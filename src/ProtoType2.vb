Option Compare Text
Imports PackageX.FileSystems.STFS
Imports System.IO
Public Class PROTOTYPE2
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    ''' <summary>
    ''' Kept at form level with MainGame, so both outlive any single method call.
    ''' </summary>
    Friend fs As Stream
    Friend MainGame As STFSContentPackage
    Friend sPath As String
End Class
