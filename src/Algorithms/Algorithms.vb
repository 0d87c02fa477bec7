Option Compare Text

Namespace Algorithms
''' <summary>
''' Every class here keeps its values in instance fields, so separate instances never share a table
''' or a result.
''' </summary>
Public Class ADLER_16
    Friend ADLER16 As UShort
End Class

Public Class ADLER_32
    Friend ADLER32 As UInteger
End Class

''' <summary>
''' ADLER_8 stores its value in a 16-bit UShort, the same width that ADLER_16 uses.
''' </summary>
Public Class ADLER_8
    Friend ADLER8 As UShort
End Class

''' <summary>
''' The table fields are arrays that stay Nothing until they are filled; the classes are Public but
''' their fields are Friend, so only this assembly can reach them.
''' </summary>
Public Class CKSUM
    Friend CKSUM_Table() As UInteger
End Class

Public Class CKSUM_MPEG2
    Friend CKSUM_MPEG2_Table() As UInteger
End Class

Public Class CRC_16
    Friend CRC16_Table() As UShort
    Friend CRC16_ARC As UShort
    Friend CRC16_ARCREVERSED As UShort
End Class

Public Class CRC_16_CCITT
    Friend CRC16_CCITT_Table() As UShort
    Friend CRC16_CCITT As UShort
    Friend CRC16_CCITT_REVERSED As UShort
End Class

Public Class CRC_16_CCITT_1D0F
    Friend CRC16_CCITT_1D0F_Table() As UShort
    Friend CRC16_CCITT_1D0F As UShort
    Friend CRC16_CCITT_1D0F_REVERSED As UShort
End Class

Public Class CRC_16_CCITT_FFFF
    Friend CRC16_CCITT_FFFF_Table() As UShort
    Friend CRC16_CCITT_FFFF As UShort
    Friend CRC16_CCITT_FFFF_REVERSED As UShort
End Class

Public Class CRC_16_CCITT_XMODEM
    Friend CRC16_CCITT_XMODEM_Table() As UShort
End Class

Public Class CRC_16_CCITT_ZMODEM
    Friend CRC16_CCITT_ZMODEM_Table() As UShort
End Class

Public Class CRC_16_DNP
    Friend CRC16_DNP_Table() As UShort
    Friend CRC16_DNP As UShort
    Friend CRC16_DNP_REVERSED As UShort
End Class

Public Class CRC_16_IBM
    Friend CRC16_IBM_Table() As UShort
End Class

Public Class CRC_16_KERMIT
    Friend CRC16_KERMIT_Table() As UShort
    Friend CRC16_KERMIT As UShort
    Friend CRC16_KERMIT_REVERSED As UShort
End Class

''' <summary>
''' Unlike its neighbours, CRC_16_SICK declares no table, only the two UShort values.
''' </summary>
Public Class CRC_16_SICK
    Friend CRC16_SICK As UShort
    Friend CRC16_SICK_REVERSED As UShort
End Class

Public Class CRC_16_X25
    Friend CRC16_X25_Table() As UShort
End Class

''' <summary>
''' CRC_24 also has no table; its values sit in 32-bit UInteger fields, the narrowest unsigned type
''' that holds 24 bits.
''' </summary>
Public Class CRC_24
    Friend CRC24 As UInteger
    Friend CRC24_REVERSED As UInteger
End Class

''' <summary>
''' CRC_32 spells its types UInt32, which is the same type as the UInteger used elsewhere.
''' </summary>
Public Class CRC_32
    Friend CRC32_Table() As System.UInt32
    Friend CRC32 As UInt32
    Friend CRC32_REVERSED As UInt32
End Class

Public Class CRC_32_BZIP2
    Friend CRC32_BZIP2_Table() As UInteger
    Friend CRC32_BZIP2 As UInteger
    Friend CRC32_BZIP2_REVERSED As UInteger
End Class

Public Class CRC_32_JAM
    Friend CRC32_JAM_Table() As UInteger
    Friend CRC32_JAM As UInteger
    Friend CRC32_JAM_REVERSED As UInteger
End Class

Public Class CRC_32_MPEG2
    Friend CRC32_MPEG2_Table() As UInteger
End Class

''' <summary>
''' This is the only 64-bit class: the value, the reversed value and the table all use ULong.
''' </summary>
Public Class CRC_64_ECMA
    Friend CRC64_ECMA As ULong
    Friend CRC64_ECMA_REVERSED As ULong
    Friend CRC64_ECMA_Table() As ULong
End Class
End Namespace
