Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports PackageX.Profile
Public Class FiveTHGraderGameTime
    Public FileFromUSB As Boolean
    ''' <summary>
    ''' Form fields, so every member of this form sees the same package, stream and GameGPD.
    ''' </summary>
    Friend Package As STFSContentPackage
    Friend PackageStream As Stream
    Friend GPD As GameGPD
    Friend FilePath As String
    Friend Offset As Long
    Friend FileName As String
End Class
