Option Compare Text
Imports Xbox_360_Tools_Infinity.Memory
Imports Xbox_360_Tools_Infinity.Functions
Imports System.Environment
Imports PackageX.XContent.Live
''' <summary>
''' Form with no stream or package field, only a FileFromUSB flag and ten strings; its designer half
''' pairs score, shot, kill, death and combo inputs with max checkboxes.
''' </summary>
Public Class TheClub
    Inherits DevComponents.DotNetBar.Office2007Form 'Class TheClub

    Public FileFromUSB As Boolean
    Dim SaveName As String
    Dim SaveFile As String
    Dim SavePath As String
    Dim GameChasing As String
    Dim Game As String
    Dim Developer As String
    Dim ProfileStatus As String
    Dim Sname As String
    Dim Gname As String
    Dim Pname As String

End Class
