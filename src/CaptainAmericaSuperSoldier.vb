Option Compare Text

Partial Public Class CaptainAmericaSuperSoldier
    ''' <summary>
    ''' Boolean field, so it reads False until some code sets it.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend SelectedNodeIndex As Integer
    Friend IsFileOpen As Boolean
    ''' <summary>
    ''' Keys are unique per Dictionary rules; the field stays Nothing until something assigns it.
    ''' </summary>
    Friend StatOffsets As Dictionary(Of Integer, Integer)
    Friend OpenedFilePath As String
    Friend ExtractedFilePath As String
    Friend MaxStatValue As Integer
End Class
