Option Compare Text
Imports System.IO
Imports System.Data.SQLite
Imports PackageX.IO
Imports PackageX.FileSystems
Imports PackageX.ABDATAWiiU
Imports PackageX.Games

''' <summary>
''' Holds state for the grid and text view form, keeping a package, a stream and a path as
''' form-lifetime fields.
''' </summary>
Public Class Left4Dead
    Public FileFromUSB As Boolean
    Friend pFile05 As PackageX.FileSystems.STFS.STFSContentPackage
    Friend fsPic05 As System.IO.Stream
    Friend spath05 As String



End Class
