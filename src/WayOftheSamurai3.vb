Option Compare Text

Imports PackageX
Imports System.IO

Partial Public Class WayoftheSamurai3
#Region "Variables"
    ''' <summary>
    ''' A new form starts with False; the field is Public, so code outside the assembly can set it
    ''' too.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend Yen, Yenin As Dictionary(Of Integer, Integer)
    Friend OpenedFile As String
    Friend XP As Boolean
    Friend Offsets As Long()
    Friend packagename As String
    Friend Values As Dictionary(Of Integer, Integer)
    ''' <summary>
    ''' Inside this class, an unqualified Lines means this field and not the Lines of module Y.
    ''' </summary>
    Friend Lines() As String
    Friend SaveStream As System.IO.Stream
#End Region

    Friend SavePackage As PackageX.FileSystems.STFS.STFSContentPackage
End Class
