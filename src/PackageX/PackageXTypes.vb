Option Compare Text
''' <summary>
''' Declares the PackageX readers, formats and devices that the editors hold as fields.
''' </summary>
Namespace Global.PackageX
    Public Class NFSXML
    End Class
End Namespace

Namespace Global.PackageX.IO
    Public Class Xbox360IO
    End Class

    Public Class EndianIO
    End Class
End Namespace

Namespace Global.PackageX.Other
    Public Class Zip
    End Class
End Namespace

Namespace Global.PackageX.Games.Left4Dead2
    Public Class IceKey
    End Class
End Namespace

Namespace Global.PackageX.FileFormats
    Public Class GamerProfile
    End Class
End Namespace

Namespace Global.PackageX.Media
    Public Class MusicFile
    End Class
End Namespace

Namespace Global.PackageX.PackageXX
    Public Class ReaderX
    End Class
End Namespace

Namespace Global.PackageX.PackageXX.USB
    Public Class Drive
    End Class
End Namespace
