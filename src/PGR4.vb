Option Compare Text
Public Class PGR4
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Public, unlike the Friend path fields, so it can be set from outside the assembly.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend PlayerPath As String
    Friend AppPath As String
    Friend sPath As String
End Class
