Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA512Cng instance, the framework's CNG-backed SHA-512 implementation.
''' </summary>
Public Class SHA_512_Cng
    Friend DeclaredSHA512Cng As SHA512Cng
End Class
End Namespace
