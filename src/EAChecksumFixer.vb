Option Compare Text

''' <summary>
''' Partial form class; its designer half holds only an open-file button inside a panel.
''' </summary>
Public Class EAChecksumFixer

    Friend pFileChksm As String
End Class
