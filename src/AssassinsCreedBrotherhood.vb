Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state: an STFS content package and two offsets, FileOffset kept as text and
''' NumOffset as a Long.
''' </summary>
Public Class AssassinsCreedBrotherhood
    Inherits DevComponents.DotNetBar.Office2007Form
    ''' <summary>
    ''' Public, so code outside the assembly can set it, unlike the Friend fields.
    ''' </summary>
    Public FileFromUSB As Boolean
#Region "Declarations"
    Friend FileOffset As String
    Friend NumOffset As Long
    Friend STFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend IO As Stream
#End Region
End Class
