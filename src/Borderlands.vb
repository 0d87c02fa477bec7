Option Compare Text
Imports PackageX
Imports PackageX.FileSystems.STFS

''' <summary>
''' Joins its designer partial, so these offset tables share the form with StatsListView and
''' ValueInput.
''' </summary>
Public Class Borderlands
    Public FileFromUSB As Boolean

    Friend Stream As System.IO.Stream
    ''' <summary>
    ''' Each table maps an Integer key to a Long offset, and the COPS fields mirror the KeyStats and
    ''' Settings pairs. None is created here, so all are Nothing until assigned.
    ''' </summary>
    Friend ItemsOffsetKeyStats As Dictionary(Of Integer, Long)
    Friend ItemsOffsetSettings As Dictionary(Of Integer, Long)
    Friend Directory As String
    Friend Package As STFSContentPackage
    Friend ItemsOffsetKeyStatsCOPS As Dictionary(Of Integer, Long)
    Friend ItemsOffsetSettingsCOPS As Dictionary(Of Integer, Long)
    Friend ExtractDirectory As String
    Friend FileName() As String
    Friend OffsetsSettings As Dictionary(Of Integer, Long)
    Friend OffsetsKeyStats As Dictionary(Of Integer, Long)
    Friend OffsetsSettingsCOPS As Dictionary(Of Integer, Long)
    Friend OffsetsKeyStatsCOPS As Dictionary(Of Integer, Long)
    Friend ExtraOffsets As Dictionary(Of Integer, Long)
End Class
