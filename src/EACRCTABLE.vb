Option Compare Text

Public Class EACRCTABLE
    ''' <summary>
    ''' Shared ReadOnly: one array reference, fixed once the type is initialized.
    ''' </summary>
    Public Shared ReadOnly crc32Table As UInteger()
End Class
