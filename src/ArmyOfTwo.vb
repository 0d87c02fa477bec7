Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window state matching the ArmyofTWOTFD form: an STFS content package, a GameGPD profile and
''' its name, and three Long arrays for the STATSADDYS entries.
''' </summary>
Public Class ArmyofTwo
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
#Region "Declarations"
    Friend STFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend IO As Stream
#End Region
    ''' <summary>
    ''' A profile object, kept beside the STFS package.
    ''' </summary>
    Friend ProfileFile As PackageX.Profile.GameGPD
    Friend ProfileFileName As String
    Friend STATSADDYS As Long()
    Friend STATSADDYSM As Long()
    Friend STATSADDYSValueArray As Long()
End Class
