Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Keeps a 32-bit value beside an array of 32-bit table entries for checksum work.
''' </summary>
Public Class FCS_32
    Friend DeclaredFCS32Value As UInteger
    Friend DeclaredFCS32TabelValues() As UInteger
End Class
End Namespace
