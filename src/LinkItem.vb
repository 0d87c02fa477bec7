''' <summary>
''' Value type holding link target, display text and image; assignment copies it.
''' </summary>
Public Structure LinkItem
    Public Href As String
    Public Text As String
    Public Image As String
End Structure
