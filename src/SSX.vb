Option Compare Text

Imports System.IO
Imports PackageX
Imports PackageX.FileSystems
Imports PackageX.DataFormats

''' <summary>
''' Keeps the save path, one Byte value, an STFS content package and a stream.
''' </summary>
Public Class SSX

    Public FileFromUSB As Boolean
    Dim Path As String
    Dim HexValue As Byte
    Dim GameSTFSPackage As STFS.STFSContentPackage
    Dim SystemFileStream As Stream

End Class
