Option Compare Text
Namespace Global.PackageX.FileSystems.STFS

    Public Class STFSContentPackage
    End Class

    Public Class STFSDirectoryEntry
    End Class

End Namespace
