Option Compare Text
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.IO
Imports PackageX.IO
Imports PackageX.FileSystems.STFS
Imports PackageX.STFS
Imports PackageX
Imports PackageX.Profile
Imports PackageX.Files
Imports PackageX.Graphics

''' <summary>
''' Declares a form derived from the DotNetBar Office2007Form that stores a public new-name string,
''' an STFS directory entry, a current path and a PackageExplorer reference.
''' </summary>
Public Class DeviceRename
    Inherits Office2007Form
    Public NewName As String
    Friend file As STFSDirectoryEntry
    Friend CurrentPath As String
    Friend PE As PackageExplorer


End Class
