Option Compare Text
Imports System.IO
Imports System.Collections.Generic
Imports Microsoft.Win32
Imports System.Math
Imports xbox_360_tools_infinity.Helpers
Imports PackageX.FileSystems.STFS
Imports PackageX.FileSystems.STFS.PackageStructure.PackageEntry
Imports PackageX.PackageXX
Imports System.ComponentModel
Imports PackageX.DataX.Tools

''' <summary>
''' Form state for the save editor; the designer part supplies the segment menus, dvar list view,
''' sliders and toggle buttons.
''' </summary>
Public Class ModernWarfare3
    Friend MW3Offset As Long
    Friend FileName As String
    Friend FileLoaded As Boolean
    ''' <summary>
    ''' Members take the default numbering 0 through 10, so SegmentIDs.Segment7 equals 7.
    ''' </summary>
    Enum SegmentIDs
        Segment0
        Segment1
        Segment2
        Segment3
        Segment4
        Segment5
        Segment6
        Segment7
        Segment8
        Segment9
        Segment10
    End Enum
    ''' <summary>
    ''' One save segment; ID is a Byte, so it holds 0 to 255, a wider range than SegmentIDs covers.
    ''' </summary>
    Public Class Segment
        Public Offset As Long
        Public Index As Integer
        Public DataLength As Integer
        Public Data As Byte()
        Public ID As Byte

    End Class
    Public Class MW3Dvar
        Public Index As Integer
        Public DvarOffset As Long
        Public DvarValueOffset As Long

        Public DvarName As String
        Public DvarValue As String
        Public DvarNameHasB As Boolean
        Public DvarValueHasB As Boolean

        Public DvarNameLengthUntilB As Integer
        Public DvarValueLengthUntilB As Integer

        Public DvarNameLength As Integer
        Public DvarValueLength As Integer

        Public DvarFullNameLength As Integer
        Public DvarFullValueLength As Integer

        ''' <summary>
        ''' Cuts DvarName to its first DvarNameLengthUntilB characters; a count beyond the string's
        ''' length or below zero throws ArgumentOutOfRangeException, and an unset DvarName throws
        ''' NullReferenceException.
        ''' </summary>
        Public ReadOnly Property DvarRealName As String
            Get
                Return DvarName.Substring(0, DvarNameLengthUntilB)
            End Get
        End Property
        ''' <summary>
        ''' Same cut for DvarValue using DvarValueLengthUntilB, with the same range rules.
        ''' </summary>
        Public ReadOnly Property DvarRealValue As String
            Get
                Return DvarValue.Substring(0, DvarValueLengthUntilB)
            End Get
        End Property
        ''' <summary>
        ''' Adds a fixed 2 to the full name and value lengths, so 6 and 4 give 12.
        ''' </summary>
        Public ReadOnly Property DvarFullLength As Integer
            Get
                Return DvarFullNameLength + DvarFullValueLength + 2
            End Get
        End Property
    End Class
    Friend DvarCount As Integer
    Friend FileBuffer As Byte()
    Friend TableBuffer As Byte()
    Public IsNewTable As Boolean
    Friend IsModified As Boolean


    Public FileFromUSB As Boolean

    ''' <summary>
    ''' Both lists are Nothing until assigned, so they must be created before any Add or loop.
    ''' </summary>
    Friend Segments As List(Of Segment)
    Friend Dvars As List(Of MW3Dvar)
    Friend SegmentBuffer As Byte()

    Friend IsSearching As Boolean

    Friend ExtractPath As String
    Friend ReplacePath As String

    Friend InputStream As IO.Stream
    Friend OutputStream As IO.Stream
    Friend PackageOffset As Long

    Friend Package As PackageX.FileSystems.STFS.STFSContentPackage
    Friend Reader As ReaderX
    Friend Writer As WriterX
End Class
