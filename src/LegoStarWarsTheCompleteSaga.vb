Option Compare Text
Imports PackageX.IO
Imports PackageX.FileSystems
''' <summary>
''' Holds state for the studs form, with the same fields as LegoBatman.
''' </summary>
Public Class LegoStarWarsTheCompleteSaga
    Public FileFromUSB As Boolean
    Friend spath0 As String
    Friend spath05 As String
    Friend spath01 As String

End Class
