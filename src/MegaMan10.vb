Option Compare Text
Imports MW
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.Win32

Public Class MegaMan10
    ''' <summary>
    ''' Hair is 0 and Man is 1 by default enum numbering.
    ''' </summary>
    Public Enum MegaSelectEnum
        Hair
        Man
    End Enum
    Public FileFromUSB As Boolean
    ''' <summary>
    ''' SaveOffset is 0 until set.
    ''' </summary>
    Friend SaveOffset As Long
    Friend FilePath As String

End Class
