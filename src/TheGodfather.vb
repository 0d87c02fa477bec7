Option Compare Text
Imports System.IO
''' <summary>
''' Form holding an STFS package, its stream and a Game string; its designer half adds one integer
''' money input.
''' </summary>
Public Class TheGodfather

    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Dim STFstream As Stream
    Dim STFile As PackageX.FileSystems.STFS.STFSContentPackage
    Dim Game As String
End Class
