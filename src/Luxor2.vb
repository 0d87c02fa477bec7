Option Compare Text
''' <summary>
''' Holds state for the score form; its only path field is spath05.
''' </summary>
Public Class Luxor2
    Public FileFromUSB As Boolean
    Friend spath05 As String

End Class
