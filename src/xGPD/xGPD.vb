Imports Xbox_360_Tools_Infinity
Imports System.IO
Namespace Global.xGPD
''' <summary>
''' Declares the profile data types: an entry kind tag, a byte-order flag with reader and writer
''' holders that keep a binary reader or writer beside its stream, and a record of a tag string,
''' appearance bytes and mission states.
''' </summary>
Public Enum EntryType
    Achievement
    Image
    Setting
    Title
    [String]
    AvatarAward
End Enum
Namespace IO
Public Enum EndianType
    Big
    Little
End Enum
Public Class Writer
    Friend W As BinaryWriter
    Friend Original As Stream
    Friend EnType As EndianType
End Class
Public Class Reader
    Friend R As BinaryReader
    Friend Original As Stream
    Friend EnType As EndianType
End Class
End Namespace
Namespace ODST
Public Class ODST_GPD
    Public ServiceTag As String
    Public Colors As List(Of Byte)
    Public Armor As List(Of Byte)
    Public COOPMissions As List(Of State)
    Public Emblem As List(Of Byte)
    Public SPMissions As List(Of State)

    ''' <summary>
    ''' Values run from 0 for Nothing to 4 for Legendary, in difficulty order.
    ''' </summary>
    Public Enum State
        [Nothing] = 0
        Easy = 1
        Normal = 2
        Heroic = 3
        Legendary = 4
    End Enum

    Friend GPDOffset As Integer
    Friend MyXDBF As XDBF
    Friend _FilePath As String

End Class
End Namespace
End Namespace
