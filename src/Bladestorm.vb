Option Compare Text
Imports PackageX
Imports PackageX.FileSystems.STFS

''' <summary>
''' Joins its designer partial, so these fields share the form that holds SPInput and DeniarInput.
''' </summary>
Public Class Bladestorm
    Public FileFromUSB As Boolean

    Friend ExtractDir As String
    Friend FileInfo As String
    ''' <summary>
    ''' This offset is a Long, unlike the Integer Offset in BlacklightTangoDown.
    ''' </summary>
    Friend Offset As Long
    Friend FileStream As System.IO.Stream
    Friend FilePath As String
    Friend Package As STFSContentPackage
End Class
