Option Compare Text
Imports System.Data.SQLite
Imports PackageX.IO
Imports PackageX.FileSystems
Imports PackageX.ABDATAWiiU
Imports PackageX.Games
''' <summary>
''' Holds state for the chapter form, which is a public FileFromUSB flag that other forms can set,
''' plus many String path fields declared out of numeric order. Option Compare Text makes every
''' string comparison in this class ignore case.
''' </summary>
Public Class LIMBO
    Public FileFromUSB As Boolean
    Friend spath06 As String
    Friend spath05 As String
    Friend spath04 As String
    Friend spath03 As String
    Friend spath02 As String
    Friend spath01 As String
    Friend spath00 As String
    Friend spath07 As String
    Friend spath08 As String
    Friend spath09 As String
    Friend spath010 As String
    Friend spath011 As String
    Friend spath012 As String
    Friend spath013 As String
    Friend spath014 As String
    Friend spath015 As String
    Friend spath016 As String
    Friend spath017 As String
    Friend spath018 As String
    Friend spath019 As String
    Friend spath020 As String
    ''' <summary>
    ''' spath, spath0 and spath00 are three separate fields, and names that differ only by an added
    ''' zero never refer to the same value.
    ''' </summary>
    Friend spath0 As String
    Friend spath As String
    Friend spathPkg As String
    Friend spathPkg02 As String
    Friend spathPkg04 As String
    Friend aPath As String
    Friend spath2 As String
    Friend spath4 As String

End Class
