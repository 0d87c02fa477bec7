Option Compare Text

Imports PackageX.FunctionsX
Imports PackageX

Partial Public Class YuGiOh5Ds
    ''' <summary>
    ''' It starts as False and is Public; the stream and the package below stay Nothing until they
    ''' are assigned.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend OpenedFile As String
    Friend TempString As String
    Friend SaveStream As System.IO.Stream
    Friend SavePackage As PackageX.FileSystems.STFS.STFSContentPackage
End Class
