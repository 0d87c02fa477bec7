Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one instance of the framework's MACTripleDES class, a Triple DES based MAC.
''' </summary>
Public Class MAC_TripleDES
    Friend DeclaredMACTripleDES As MACTripleDES
End Class
End Namespace
