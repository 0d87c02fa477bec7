Option Compare Text
Imports System.Data.SQLite
Imports PackageX.IO
Imports PackageX.FileSystems
Imports PackageX.ABDATAWiiU
Imports PackageX.Games
''' <summary>
''' Holds state for the config text editor form, whose combo box offers two config entries. Its
''' fields keep an EndianIO, a package, a byte buffer, an integer and an IceKey instance.
''' </summary>
Public Class Left4Dead2
    Public FileFromUSB As Boolean
    Friend spath0 As String
    Friend spath02 As String
    Friend romboy As String
    Friend msxa As PackageX.IO.EndianIO
    Friend pFile05 As PackageX.FileSystems.STFS.STFSContentPackage
    Friend btxt() As Byte
    Friend txtl As Integer
    Friend ice As PackageX.Games.Left4Dead2.IceKey

End Class
