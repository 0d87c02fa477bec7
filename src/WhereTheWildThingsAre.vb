Option Compare Text

Imports Xbox_360_Tools_Infinity.FunctionsX
Imports PackageX
Imports PackageX.FileSystems.STFS
Imports DevComponents.DotNetBar

Partial Public Class WheretheWildThingsAre

#Region "Variables"
    ''' <summary>
    ''' A new form starts with False; the field is Public, so outside code can set it.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend OpenedFile As String
#End Region

    ''' <summary>
    ''' It stays Nothing until assigned, like OpenedFile.
    ''' </summary>
    Friend tempstring As String
End Class
