Option Compare Text
Imports DevComponents.DotNetBar
Imports PackageX
''' <summary>
''' Holds the open STFS content package, an input stream, the current file name and a package offset
''' for this editor form.
''' </summary>
Public Class NeverDead

    Public FileFromUSB As Boolean
    Friend ND_InputStream As System.IO.Stream
    Friend CurrentFileName As String
    Friend packageOffset As Long
    Friend CurrentPackage As PackageX.FileSystems.STFS.STFSContentPackage
End Class
