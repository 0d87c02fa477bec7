Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state: an STFS content package, a GameGPD profile, a Long offset and the save
''' data as a String.
''' </summary>
Public Class Astropop
    Inherits DevComponents.DotNetBar.Office2007Form
    ''' <summary>
    ''' Public, so code outside the assembly can set it.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend STFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend FileOffset As Long
    Friend Save As String
    Friend IO As System.IO.Stream
    Friend ProfileFile As PackageX.Profile.GameGPD
End Class
