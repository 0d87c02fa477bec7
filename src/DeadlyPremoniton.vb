Imports PackageX.IO
Imports PackageX.Profile
Imports PackageX.STFS
Imports PackageX.Fable3Lib
Imports PackageX.Fable3Lib.Classes
Imports PackageX.FileSystems.STFS

Public Class DeadlyPremoniton
    ''' <summary>
    ''' Declared Public, unlike OpenPath, so code outside the assembly can set it; it starts as
    ''' False.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend OpenPath As String

End Class
