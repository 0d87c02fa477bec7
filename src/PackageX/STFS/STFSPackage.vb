Option Compare Text
Namespace Global.PackageX.STFS

    Public Class STFSPackage
    End Class

    Public Class ItemEntry
    End Class

    Friend Class X
    End Class

End Namespace
