Option Compare Text
Imports PackageX.IO
Imports PackageX.FileSystems
''' <summary>
''' Holds state for the coins form; string comparisons here ignore case.
''' </summary>
Public Class KungFuPanda
    Public FileFromUSB As Boolean
    Friend spath0 As String
    Friend spath02 As String
    Friend spath05 As String

End Class
