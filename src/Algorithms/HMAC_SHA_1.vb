Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one instance of the framework's HMACSHA1 keyed-hash class in a friend field.
''' </summary>
Public Class HMAC_SHA_1
    Friend DeclaredHMACSHA1 As HMACSHA1
End Class
End Namespace
