Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one SHA384Managed instance, the framework's managed SHA-384 implementation.
''' </summary>
Public Class SHA_384_Managed
    Friend DeclaredSHA384Managed As SHA384Managed
End Class
End Namespace
