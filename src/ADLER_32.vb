Option Compare Text

''' <summary>
''' Holds a checksum as an unsigned 32-bit field that is reachable only within the assembly.
''' </summary>
Public Class ADLER_32
    Friend Checksum As UInteger

End Class
