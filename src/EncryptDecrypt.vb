Option Compare Text
Imports System.Security.Cryptography
Imports System.Runtime.CompilerServices

''' <summary>
''' NotInheritable, so no subclass can extend or override this class.
''' </summary>
Public NotInheritable Class EncryptDecrypt

    ''' <summary>
    ''' One Triple DES provider per instance, created along with the object.
    ''' </summary>
    Friend TDES As New TripleDESCryptoServiceProvider

End Class
