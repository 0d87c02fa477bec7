Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window state for one editor: the opened STFS content package, an offset kept as text, an
''' array of Long values and an array of String names.
''' </summary>
Public Class ArmoredCoreV
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
#Region "Declarations"
    Friend FileOffset As String
    Friend STFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend IO As Stream
    ''' <summary>
    ''' Each Long entry holds up to 9,223,372,036,854,775,807.
    ''' </summary>
    Friend ValueArray() As Long
    Friend StatsNames() As String
#End Region
End Class
