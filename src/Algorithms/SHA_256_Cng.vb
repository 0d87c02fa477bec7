Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA256Cng instance, the framework's CNG-backed SHA-256 implementation.
''' </summary>
Public Class SHA_256_Cng
    Friend DeclaredSHA256Cng As SHA256Cng
End Class
End Namespace
