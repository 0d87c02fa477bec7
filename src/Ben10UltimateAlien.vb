Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state as three String fields, DNAOffset, FileName and DNAValue, so offset and
''' value are both kept as text.
''' </summary>
Public Class Ben10UltimateAlien
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
    Friend DNAOffset As String
    Friend FileName As String
    Friend DNAValue As String

End Class
