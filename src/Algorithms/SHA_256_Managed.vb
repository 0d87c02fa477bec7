Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA256Managed instance, the framework's managed SHA-256 implementation.
''' </summary>
Public Class SHA_256_Managed
    Friend DeclaredSHA256Managed As SHA256Managed
End Class
End Namespace
