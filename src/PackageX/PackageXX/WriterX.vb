Option Compare Text
Imports System.IO
Imports System.Text

Namespace Global.PackageX.PackageXX

    ''' <summary>
    ''' Writes raw values to a memory stream in the order they are given: byte runs and numbers as the
    ''' bytes handed in (already in the byte order wanted), strings as UTF-16 big-endian text.
    ''' </summary>
    Public Class WriterX
        Public ReadOnly BaseStream As MemoryStream

        Public Sub New(ByVal xStream As MemoryStream)
            BaseStream = xStream
        End Sub

        Public Sub WriteBytes(ByVal xBytes As Byte())
            BaseStream.Write(xBytes, 0, xBytes.Length)
        End Sub

        Public Sub WriteInt32(ByVal xBytes As Byte())
            WriteBytes(xBytes)
        End Sub

        ''' <summary>
        ''' Writes exactly xLength bytes: the text cut to that length, or padded with zeros.
        ''' </summary>
        Public Sub WriteString(ByVal xString As String, ByVal xLength As Integer)
            Dim xBytes As Byte() = Encoding.BigEndianUnicode.GetBytes(xString)
            ReDim Preserve xBytes(xLength - 1)
            WriteBytes(xBytes)
        End Sub

        Public Sub WriteBoolean(ByVal xValue As Boolean)
            BaseStream.WriteByte(If(xValue, CByte(1), CByte(0)))
        End Sub
    End Class

    ''' <summary>
    ''' File helpers for the editors.
    ''' </summary>
    Public NotInheritable Class Process
        Public Shared Function File_ReadUInt8Array(ByVal xFilePath As String) As Byte()
            Return File.ReadAllBytes(xFilePath)
        End Function
    End Class

End Namespace
