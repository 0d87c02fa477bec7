Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window state for an editor that holds both an STFS content package and a GameGPD profile
''' with its file name, plus three Long arrays named STATSADDYS, STATSADDYSM and
''' STATSADDYSValueArray.
''' </summary>
Public Class ArmyofTWOTFD
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
#Region "Declarations"
    Friend STFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend IO As Stream
#End Region
    ''' <summary>
    ''' A profile object, kept separately from the STFS package field above.
    ''' </summary>
    Friend ProfileFile As PackageX.Profile.GameGPD
    Friend ProfileFileName As String
    Friend STATSADDYS As Long()
    Friend STATSADDYSM As Long()
    Friend STATSADDYSValueArray As Long()
End Class
