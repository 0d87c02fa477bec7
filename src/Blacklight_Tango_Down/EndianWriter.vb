Option Compare Text
Imports System.Security
Imports System.Security.Cryptography
Imports System.IO

Namespace Blacklight_Tango_Down
''' <summary>
''' Defines a byte-order choice and a BinaryWriter subclass that stores one.
''' </summary>
Public Enum EndianType As Integer
    BigEndian
    LittleEndian
End Enum

''' <summary>
''' Inherits all BinaryWriter write methods, with DeclaredEndian recording the chosen order.
''' </summary>
Public Class EndianWriter : Inherits BinaryWriter
    Friend DeclaredEndian As EndianType

End Class
End Namespace
