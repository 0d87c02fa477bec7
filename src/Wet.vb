Option Compare Text

Imports System.IO, Xbox_360_Tools_Infinity.FunctionsX
Imports PackageX

Partial Public Class Wet
    ''' <summary>
    ''' Buffer, Offset and Length are Public, unlike OpenedFile, and the array stays Nothing until
    ''' it is assigned.
    ''' </summary>
    Public Buffer As Byte()
    Public Offset As Long
    Public Length As Integer
    Public FileFromUSB As Boolean

#Region "Variables"
    ''' <summary>
    ''' Five String fields share one declaration, and each stays Nothing until it is set.
    ''' </summary>
    Friend DIFFICULTYHEX, languageoff1, language1, dartn, DialogNPC As String
#End Region

    Friend OpenedFile As String
End Class
