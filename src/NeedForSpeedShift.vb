Option Compare Text
Imports DevComponents.DotNetBar
Imports PackageX
Imports System.Xml
''' <summary>
''' Holds editor state for a save inside an STFS content package: the raw bytes, an endian reader,
''' the parsed XML entries, and the current profile's start offset and bytes.
''' </summary>
Public Class NeedForSpeedShift

    Public FileFromUSB As Boolean
    Friend fileData() As Byte
    Friend XmlData As List(Of NFSXML)
    Friend nfsSaveFile As PackageX.FileSystems.STFS.STFSContentPackage
    Friend BR As PackageX.IO.EndianIO
    Friend CurrentFile As String
    Friend CurrentProfileStartOffset As Integer
    Friend doc As System.Xml.XmlDocument
    Friend CurrentProfileBytes() As Byte
End Class
