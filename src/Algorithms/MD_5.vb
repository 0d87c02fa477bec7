Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one MD5CryptoServiceProvider instance from the framework for computing MD5 digests.
''' </summary>
Public Class MD_5
    Friend DeclaredMD5 As MD5CryptoServiceProvider
End Class
End Namespace
