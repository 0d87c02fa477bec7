Option Compare Text
Namespace Global.PackageX.FileSystems.STFS

    ''' <summary>
    ''' The STFSPackage the editors open on a package file, which AddFile and RebuildPackage then
    ''' write in place.
    ''' </summary>
    Public Class STFSContentPackage
        Inherits PackageX.STFS.STFSPackage

        Public Sub New(ByVal FilePath As String)
            MyBase.New(New FileIO.FileIO(FilePath))
        End Sub
    End Class

    Public Class STFSDirectoryEntry
    End Class

End Namespace
