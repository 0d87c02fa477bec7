Option Compare Text

Imports PackageX.FileSystems
Imports PackageX.DataFormats
Imports PackageX.DataConverter
Imports System.IO

''' <summary>
''' Keeps the save path, a read flag, a stream, an STFS content package and a list of PropertyTable
''' entries.
''' </summary>
Public Class RidgeRacerUnbounded

    Public FileFromUSB As Boolean
    Dim Path As String
    Dim FileRead As Boolean
    Dim SystemStream As Stream
    Dim PropertyTable As List(Of PropertyTable)
    Dim SaveDataSTFS As STFS.STFSContentPackage

End Class
