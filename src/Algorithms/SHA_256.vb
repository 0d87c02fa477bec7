Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA256CryptoServiceProvider instance from the framework for SHA-256 digests.
''' </summary>
Public Class SHA_256
    Friend DeclaredSHA256 As SHA256CryptoServiceProvider
End Class
End Namespace
