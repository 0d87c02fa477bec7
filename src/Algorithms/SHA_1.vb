Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA1CryptoServiceProvider instance from the framework for computing SHA-1 digests.
''' </summary>
Public Class SHA_1
    Friend DeclaredSHA1 As SHA1CryptoServiceProvider
End Class
End Namespace
