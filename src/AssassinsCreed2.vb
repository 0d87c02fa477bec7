Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state: a numeric offset held as a Long and the save data held as a String.
''' </summary>
Public Class AssassinsCreed2
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
#Region "Declarations"
    Friend Fileoffset As Long
    Friend SaveData As String
#End Region
End Class
