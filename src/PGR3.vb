Option Compare Text
Public Class PGR3
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Public, unlike the Friend path fields below, so code outside the assembly can also set it.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend PlayerPath As String
    Friend AppPath As String
    Friend sPath As String
    Friend PlayerString As String
End Class
