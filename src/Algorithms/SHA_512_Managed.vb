Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA512Managed instance, the framework's managed SHA-512 implementation.
''' </summary>
Public Class SHA_512_Managed
    Friend DeclaredSHA512Managed As SHA512Managed
End Class
End Namespace
