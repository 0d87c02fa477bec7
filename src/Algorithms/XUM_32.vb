Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds a table of 32-bit multipliers, a 32-bit initial value and a 32-bit constant for checksum
''' work.
''' </summary>
Public Class XUM_32
    Friend DeclaredMultiplierTable() As UInteger
    Friend DeclaredInitialValue As UInteger
    Friend DeclaredMogicNumber As UInteger
End Class
End Namespace
