Option Compare Text

Imports System.IO

''' <summary>
''' Keeps only a save path and a public USB-source flag.
''' </summary>
Public Class ScrapMetal

    Public FileFromUSB As Boolean
    Dim Path As String

End Class
