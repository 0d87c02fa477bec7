Option Compare Text
Imports PackageX.IO
Imports PackageX.FileSystems
''' <summary>
''' Holds state for the money form; string comparisons here ignore case.
''' </summary>
Public Class LostOdyssey
    Public FileFromUSB As Boolean
    Friend spath01 As String
    Friend spath0 As String
    Friend spath05 As String

End Class
