Option Compare Text

''' <summary>
''' Both partial declarations name the same Office2007Form base, which Visual Basic permits.
''' </summary>
Public Class BionicCommando
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean

    Friend VersionPath As String
End Class
