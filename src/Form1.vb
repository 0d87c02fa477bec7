Option Compare Text

Imports Xbox_360_Tools_Infinity.FunctionsX

''' <summary>
''' This is a Module, not a form, so Titles is one shared array reachable by its bare name in the
''' namespace.
''' </summary>
Module Form1
#Region "Variables"
    Friend Titles As String()
#End Region
End Module
