Option Compare Text
Imports System.IO

Namespace GamesOldModuleNamespace

    ''' <summary>
    ''' Reads and writes the numbers of a save file at byte positions, as the stats editors see
    ''' them: ReadHex gives the bytes at a position as hex text ("00002710"), and WriteNumber
    ''' puts a number there as big-endian bytes, so that ReadHex then gives it back.
    ''' </summary>
    Public Module SaveBytes

        Public Function ReadHex(ByVal FilePath As String, ByVal Offset As Long, ByVal Position As Long, ByVal Length As Integer) As String
            Dim Data(Length - 1) As Byte
            Using Reader As New FileStream(FilePath, FileMode.Open, FileAccess.Read)
                Reader.Position = Offset + Position
                Reader.Read(Data, 0, Length)
            End Using
            Return BitConverter.ToString(Data).Replace("-", "")
        End Function

        ''' <summary>
        ''' Writes the last ValueLength bytes of Value, big-endian and right-aligned in a field of
        ''' Length bytes, at Offset + Position of each file in Files.
        ''' </summary>
        Public Sub WriteNumber(ByVal FilePath As String, ByVal Offset As Long, ByVal Position As Long, ByVal Value As Long, ByVal Length As Integer, ByVal ValueLength As Integer, ByVal Files As String())
            Dim ValueBytes As Byte() = BitConverter.GetBytes(Value)
            Array.Reverse(ValueBytes)
            Dim Data(Length - 1) As Byte
            Array.Copy(ValueBytes, ValueBytes.Length - ValueLength, Data, Length - ValueLength, ValueLength)
            For Each File As String In Files
                Using Writer As New FileStream(File, FileMode.Open, FileAccess.Write)
                    Writer.Position = Offset + Position
                    Writer.Write(Data, 0, Length)
                End Using
            Next
        End Sub

    End Module

End Namespace
