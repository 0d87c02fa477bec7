Option Compare Text
Imports Xbox_360_Tools_Infinity.Memory
Imports Xbox_360_Tools_Infinity.Functions
Imports System.Environment
Imports PackageX.XContent.Live
''' <summary>
''' Form with a public FileFromUSB flag, a Saved flag and four strings; designer controls add point
''' inputs with max checkboxes.
''' </summary>
Public Class TheCursedCrusade

    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Dim Saved As Boolean
    Dim SaveFile, SaveName, GuideName, Game As String
End Class
