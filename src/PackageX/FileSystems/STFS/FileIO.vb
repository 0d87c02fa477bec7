Option Compare Text
Namespace Global.PackageX.FileSystems.STFS.FileIO

    ''' <summary>
    ''' A file of a package as the editors hold it: the block it starts at and its bytes as a stream.
    ''' PackageX.STFS.FileEntry is that file and implements this.
    ''' </summary>
    Public Interface FileEntry
        ReadOnly Property Block As Integer
        Function GetFileStream() As System.IO.Stream
    End Interface

    ''' <summary>
    ''' A package file opened in place for reading and writing. It stays open while the package is
    ''' used, so others may still read, write or delete it.
    ''' </summary>
    Public Class FileIO
        Inherits PackageX.IO.Xbox360IO

        Public Sub New(ByVal FilePath As String)
            MyBase.New(New System.IO.FileStream(FilePath, System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite, System.IO.FileShare.ReadWrite Or System.IO.FileShare.Delete))
        End Sub
    End Class

End Namespace

Namespace Global.PackageX.FileSystems.STFS.CloseIO

    ''' <summary>
    ''' A package file read into memory and closed at once, so a file on a device is not held open.
    ''' </summary>
    Public Class STFSCLOSEIO
        Inherits PackageX.IO.Xbox360IO

        Public Sub New(ByVal FilePath As String)
            MyBase.New(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(FilePath)))
        End Sub
    End Class

End Namespace
