Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state kept entirely as six String fields, with no package object, plus a
''' Public Boolean flag.
''' </summary>
Public Class AsterixAtTheOlympicGames
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Public, so code outside the assembly can set it, unlike the Friend fields.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend Nameroid As String
    Friend GPDFile As String
    Friend OtPacka As String
    Friend Filetoff As String
    Friend Item1 As String
    Friend Item2 As String
End Class
