Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Keeps a 16-bit value beside an array of 16-bit table entries for checksum work.
''' </summary>
Public Class FCS_16
    Friend DeclaredFCS16Value As UShort
    Friend DeclaredFCS16TabelValues() As UShort
End Class
End Namespace
