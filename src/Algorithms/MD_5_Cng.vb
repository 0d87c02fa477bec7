Option Compare Text
Imports System.Security
Imports System.Security.Cryptography

Namespace Algorithms
''' <summary>
''' Holds one MD5Cng instance, the framework's CNG-backed MD5 implementation.
''' </summary>
Public Class MD_5_Cng
    Friend DeclaredMD5Cng As MD5Cng
End Class
End Namespace
