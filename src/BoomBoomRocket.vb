Option Compare Text
Imports PackageX

''' <summary>
''' Joins its designer partial, so the STFS package, stream and GameGPD fields share the form with
''' StatsListView and ValueInput.
''' </summary>
Public Class BoomBoomRocket
    Public FileFromUSB As Boolean

    Friend FilePath As String
    Friend GpdDir() As String
    Friend LastColumnHandle As Long
    Friend Package As PackageX.FileSystems.STFS.STFSContentPackage
    Friend Stream As System.IO.Stream
    Friend gpdFile As PackageX.Profile.GameGPD
End Class
