Option Compare Text

Public Class DragonAge2

    Public FileFromUSB As Boolean
    Friend con As String
    Friend Data As String
    Friend file_00000047 As String
    Friend file_00000129 As String
    ''' <summary>
    ''' The only file_ field typed Long rather than String.
    ''' </summary>
    Friend file_cdf0ab06 As Long
    Friend file_1e36050d As String

    Public Class SmallCRC32
        ''' <summary>
        ''' Shared, so every SmallCRC32 instance uses one table; UInteger entries match unsigned
        ''' 32-bit CRC values.
        ''' </summary>
        Friend Shared table As UInteger()
    End Class
End Class
