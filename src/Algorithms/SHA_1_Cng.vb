Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA1Cng instance, the framework's CNG-backed SHA-1 implementation.
''' </summary>
Public Class SHA_1_Cng
    Friend DeclaredSHA1Cng As SHA1Cng
End Class
End Namespace
