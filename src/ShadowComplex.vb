Option Compare Text

''' <summary>
''' Keeps the save path, a public USB-source flag, and three offsets held as strings.
''' </summary>
Public Class ShadowComplex

    Public FileFromUSB As Boolean
    Dim Path As String
    Dim LevelOffSet As String
    Dim KillsOffSet As String
    Dim HealthOffSet As String

End Class
