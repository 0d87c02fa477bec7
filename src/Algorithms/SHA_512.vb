Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA512CryptoServiceProvider instance from the framework for SHA-512 digests.
''' </summary>
Public Class SHA_512
    Friend DeclaredSHA512 As SHA512CryptoServiceProvider
End Class
End Namespace
