Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one RIPEMD160Managed instance, the framework's managed RIPEMD-160 implementation.
''' </summary>
Public Class RIPE_MD_160_Managed
    Friend DeclaredRIPE160Managed As RIPEMD160Managed
End Class
End Namespace
