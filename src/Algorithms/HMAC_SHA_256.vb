Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one instance of the framework's HMACSHA256 keyed-hash class in a friend field.
''' </summary>
Public Class HMAC_SHA_256
    Friend DeclaredHMACSHA256 As HMACSHA256
End Class
End Namespace
