Option Compare Text
Imports System.IO
Public Class Fallout_New_Vegas
    Public FileFromUSB As Boolean

    ''' <summary>
    ''' An Integer, so it cannot hold an offset beyond Int32.MaxValue.
    ''' </summary>
    Friend Position As Integer
    Friend Reader As BinaryReader
    Friend Writer As BinaryWriter
    Friend FileName As String
End Class
