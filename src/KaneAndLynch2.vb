Option Compare Text
Imports System.Data.SQLite
Imports PackageX.IO
Imports PackageX.FileSystems
Imports PackageX.ABDATAWiiU
Imports PackageX.Games
''' <summary>
''' Holds state for the rank and arcade form; string comparisons here ignore case.
''' </summary>
Public Class KaneAndLynch2
    Public FileFromUSB As Boolean
    Friend spath0 As String

End Class
