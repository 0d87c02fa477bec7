Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one instance of the framework's HMACSHA512 keyed-hash class in a friend field.
''' </summary>
Public Class HMAC_SHA_512
    Friend DeclaredHMACSHA512 As HMACSHA512
End Class
End Namespace
