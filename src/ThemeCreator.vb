Imports DevComponents.DotNetBar
Imports System.IO.File
Imports DevComponents.DotNetBar.Controls


''' <summary>
''' Joins the designer's partial class, so its declared controls become members here; Visual Basic
''' needs Partial on only one declaration.
''' </summary>
Public Class ThemeCreator
    Inherits Office2007Form

    Public FileFromUSB As Boolean

    Friend strPath As String
    Friend blnRadioButtonsGroupEncounter As Boolean()
    Friend packageList As PackageX.FileSystems.STFS.STFSContentPackage

End Class
