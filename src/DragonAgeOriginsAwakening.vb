Option Compare Text

Public Class DragonAgeOriginsAwakening

    Public FileFromUSB As Boolean
    Friend con As String
    Friend Data As String
    Friend file_00000047 As String
    Friend file_00000129 As String
    ''' <summary>
    ''' Unlike the other file_ fields, this one is typed Long instead of String.
    ''' </summary>
    Friend file_cdf0ab06 As Long
    Friend file_1e36050d As String

    Public Class SmallCRC32
        ''' <summary>
        ''' One Shared table for all SmallCRC32 uses; UInteger holds each unsigned 32-bit entry.
        ''' </summary>
        Friend Shared table As UInteger()
    End Class
End Class
