Option Compare Text
Imports PackageX.IO
Imports PackageX.FileSystems
''' <summary>
''' Holds state for the studs form: three path strings and a FileFromUSB flag.
''' </summary>
Public Class LegoBatman
    Public FileFromUSB As Boolean
    Friend spath0 As String
    Friend spath05 As String
    Friend spath01 As String

End Class
