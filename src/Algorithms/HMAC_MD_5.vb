Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one instance of the framework's HMACMD5 keyed-hash class in a friend field.
''' </summary>
Public Class HMAC_MD_5
    Friend DeclaredHMACMD5 As HMACMD5
End Class
End Namespace
