Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state as two String fields plus a Public Boolean flag; no package object or
''' numeric offset is kept.
''' </summary>
Public Class Backbreaker
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
    Friend Save As String
    Friend DoShit As String

End Class
