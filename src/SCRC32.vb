Option Compare Text

''' <summary>
''' Holds one shared UInt32 lookup table of 256 entries, all zero at start.
''' </summary>
Public Class SCRC32
    Friend Shared LutTable() As UInt32 = New UInt32(255) {}
End Class
