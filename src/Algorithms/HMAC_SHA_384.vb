Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one instance of the framework's HMACSHA384 keyed-hash class in a friend field.
''' </summary>
Public Class HMAC_SHA_384
    Friend DeclaredHMACSHA384 As HMACSHA384
End Class
End Namespace
