Imports PackageX.FileSystems.STFS
Imports PackageX.FileSystems
Imports PackageX.Util.EndianIO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO.FileSystem
''' <summary>
''' VB merges this declaration with the designer's Partial one, so the controls declared there
''' belong to this class.
''' </summary>
Public Class Saints_Row_2
    Inherits DevComponents.DotNetBar.Office2007Form
    ''' <summary>
    ''' These package fields are Friend, so other code in the assembly can reach them.
    ''' </summary>
    Friend PackageStream As IO.Stream
    Friend Package As STFSContentPackage
    Friend PackagePath As String
    Public FileFromUSB As Boolean
End Class
