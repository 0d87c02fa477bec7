Option Compare Text
Imports System.IO
Imports System.Data.SQLite
Imports PackageX.IO
Imports PackageX.FileSystems
Imports PackageX.ABDATAWiiU
Imports PackageX.Games
''' <summary>
''' Holds state for the souls, difficulty and score form, keeping a package and a stream as fields
''' that live as long as the form.
''' </summary>
Public Class KnightsContract
    Public FileFromUSB As Boolean
    Friend spath0 As String
    Friend fsPic05 As System.IO.Stream
    Friend pFile05 As PackageX.FileSystems.STFS.STFSContentPackage

End Class
