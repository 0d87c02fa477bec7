Option Compare Text

Imports System.IO, Xbox_360_Tools_Infinity.SuperIOFunctions, Xbox_360_Tools_Infinity.FunctionsX

Partial Public Class X3TACHDATAViewer
#Region "Properties & Variables"
    ''' <summary>
    ''' Both flags share one declaration, and both start as False in a new viewer.
    ''' </summary>
    Public DoneLoading, ShowME As Boolean
#End Region
End Class
