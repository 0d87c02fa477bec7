Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one instance of the framework's HMACRIPEMD160 keyed-hash class in a friend field.
''' </summary>
Public Class HMAC_RIPE_MD_160
    Friend DeclaredHMACRIPEMD160 As HMACRIPEMD160

End Class
End Namespace
