Option Compare Text
Imports PackageX.Extensions
Imports PackageX.FileSystems.STFS
''' <summary>
''' Joins its designer partial, so PlayerName and ClearString share the form with DataGridView1 and
''' RichTextBox1.
''' </summary>
Public Class BloodDrive
    Public FileFromUSB As Boolean

    Friend ClearString As String
    Friend PlayerName As String
End Class
