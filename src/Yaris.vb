Option Compare Text

Imports PackageX

Partial Public Class Yaris
    ''' <summary>
    ''' It starts as False and is the only Public field here; the rest are Friend.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend SavePackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend SaveStream As System.IO.Stream
    Friend uP As Profile.GameGPD
    Friend OpenedFile As String
    ''' <summary>
    ''' Because it is a Long, the position can pass the Integer range.
    ''' </summary>
    Friend Offset As Long
    Friend TempString As String
End Class
