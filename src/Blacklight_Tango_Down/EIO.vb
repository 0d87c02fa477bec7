Option Compare Text
Imports System.IO

Namespace Blacklight_Tango_Down
''' <summary>
''' Bundles an open stream with its file path, byte order and writer; code outside the assembly
''' reads this state only through the properties, since the fields are Friend.
''' </summary>
Public Class EIO
#Region "Members"
    Friend _opened As Boolean
    Friend _closed As Boolean
    Friend _stream As System.IO.Stream
    Friend _filepath As String
    Friend _endian As EndianType
    Friend _writer As EndianWriter
#End Region

#Region "Properties"
    Public ReadOnly Property Opened() As Boolean
        Get
            Return _opened
        End Get
    End Property
    Public ReadOnly Property Closed() As Boolean
        Get
            Return _closed
        End Get
    End Property
    ''' <summary>
    ''' Returns the stored writer instance itself each time it is read, not a new writer.
    ''' </summary>
    Public ReadOnly Property Out As EndianWriter
        Get
            Return _writer
        End Get
    End Property
    Public ReadOnly Property Stream As System.IO.Stream
        Get
            Return _stream
        End Get
    End Property
#End Region

#Region "Methods"
#End Region
End Class
End Namespace
