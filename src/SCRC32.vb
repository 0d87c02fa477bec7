Option Compare Text

''' <summary>
''' Holds one shared UInt32 lookup table of 256 entries, all zero at start.
''' </summary>
Public Class SCRC32
    Friend Shared LutTable() As UInt32 = New UInt32(255) {}

    ''' <summary>
    ''' The CRC-32 of the name's ASCII bytes (reflected polynomial &amp;HEDB88320, start value and
    ''' final XOR &amp;HFFFFFFFF). The table is filled on the first call.
    ''' </summary>
    Friend Shared Function Checksum(ByVal Name As String) As UInt32
        If LutTable(1) = 0 Then
            For i As UInt32 = 0 To 255
                Dim Entry As UInt32 = i
                For Bit = 1 To 8
                    If (Entry And 1UI) = 1UI Then Entry = (Entry >> 1) Xor &HEDB88320UI Else Entry = Entry >> 1
                Next
                LutTable(i) = Entry
            Next
        End If
        Dim Crc As UInt32 = &HFFFFFFFFUI
        For Each B As Byte In System.Text.Encoding.ASCII.GetBytes(Name)
            Crc = (Crc >> 8) Xor LutTable(CInt((Crc Xor B) And &HFFUI))
        Next
        Return Crc Xor &HFFFFFFFFUI
    End Function
End Class
