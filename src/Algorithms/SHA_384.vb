Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA384CryptoServiceProvider instance from the framework for SHA-384 digests.
''' </summary>
Public Class SHA_384
    Friend DeclaredSHA384 As SHA384CryptoServiceProvider
End Class
End Namespace
