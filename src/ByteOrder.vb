Option Compare Text

''' <summary>
''' Reads four bytes of a stream as one number and turns the order of a number's four bytes, so a
''' number the save stores big-endian reads as Reversebytes(ReadUInt32(stream)).
''' </summary>
Module ByteOrder

    ''' <summary>
    ''' The next four bytes of the stream, the first one lowest; past the end it throws.
    ''' </summary>
    Friend Function ReadUInt32(ByVal Stream As System.IO.Stream) As UInteger
        Return New System.IO.BinaryReader(Stream).ReadUInt32()
    End Function

    ''' <summary>
    ''' The same four bytes in the other order: &amp;H11223344 gives &amp;H44332211.
    ''' </summary>
    Friend Function Reversebytes(ByVal Value As UInteger) As UInteger
        Return BitConverter.ToUInt32(BitConverter.GetBytes(Value).Reverse.ToArray, 0)
    End Function

End Module
