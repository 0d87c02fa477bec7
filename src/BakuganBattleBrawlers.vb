Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state as four String fields, so any offset is held as text, plus a Public
''' Boolean flag.
''' </summary>
Public Class BakuganBattleBrawlers
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
    Friend GPDFile As String
    Friend Filetoff As String
    Friend Item1 As String
    Friend Item2 As String

End Class
