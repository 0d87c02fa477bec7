Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA384Cng instance, the framework's CNG-backed SHA-384 implementation.
''' </summary>
Public Class SHA_384_Cng
    Friend DeclaredSHA384Cng As SHA384Cng
End Class
End Namespace
