Option Compare Text
Imports System.IO

Namespace Home
Partial Class FilmEdit

    ''' <summary>
    ''' Gives the film editor form a USB-source flag, a text field and a file stream.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend filestuff As String
    Friend fs As FileStream

End Class
End Namespace
