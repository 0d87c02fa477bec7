Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds two unsigned 32-bit fields, a data value and a key, for hashing.
''' </summary>
Public Class FNV0_32
    Friend DeclaredData As UInteger
    Friend DeclaredKey As UInteger

End Class
End Namespace
