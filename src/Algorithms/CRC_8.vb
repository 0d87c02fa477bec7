Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Keeps two byte fields, a table value and an initial value, for checksum work.
''' </summary>
Public Class CRC_8
    Friend DeclaredCRCTable As Byte
    Friend DeclaredInitialValue As Byte
End Class
End Namespace
