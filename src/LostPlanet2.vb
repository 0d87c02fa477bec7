Option Compare Text
Imports System.IO
Imports System.Data.SQLite
Imports PackageX.IO
Imports PackageX.FileSystems
Imports PackageX.ABDATAWiiU
Imports PackageX.Games
''' <summary>
''' Holds state for the form that edits four counts, keeping a package, a stream and path strings as
''' fields.
''' </summary>
Public Class LostPlanet2
    Public FileFromUSB As Boolean
    Friend pFile05 As PackageX.FileSystems.STFS.STFSContentPackage
    Friend spath As String
    Friend spath2 As String
    Friend spath05 As String
    Friend spath04 As String
    Friend spath03 As String
    Friend fsPic05 As System.IO.Stream
    Friend romboy As String
    ''' <summary>
    ''' Unlike the other spath fields, spath01 is declared Long, so it holds a 64-bit integer.
    ''' </summary>
    Friend spath01 As Long

End Class
