Option Compare Text
''' <summary>
''' Holds one news entry's data, along with its text color, back color and font-size switch.
''' </summary>
Public Class NewsItem
    Friend UseBigFont As Boolean
    Friend NewsDataVal As NewsData
    Friend TextColor As Color
    Friend ItemBackColor As Color

End Class
