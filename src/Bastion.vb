Option Compare Text
Imports System.ComponentModel, System.Text
Imports System.Runtime.InteropServices, System.IO
Imports Microsoft.Win32, DevComponents.DotNetBar

''' <summary>
''' Per-window editor state: offsets kept as text (Firstoffset, levelOffset, MoneyOffset) with
''' Integer caps, an STFS package, a Long file offset and three Integer counters.
''' </summary>
Public Class Bastion
    Inherits DevComponents.DotNetBar.Office2007Form
    Public FileFromUSB As Boolean
    Friend Firstoffset As String
    ''' <summary>
    ''' Integer caps, so levelCap, MoneyCap and xpCap top out at 2,147,483,647.
    ''' </summary>
    Friend levelCap As Integer
    Friend levelOffset As String

#Region "Declarations"
    Friend MoneyOffset As String
    Friend MoneyCap As Integer
    Friend IO As System.IO.Stream
    Friend STFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend FileOffset As Long
    Friend Value As String
    Friend xpCap As Integer
    ''' <summary>
    ''' Three separate counters, Counter1 to Counter3, all Integer.
    ''' </summary>
    Friend Counter1 As Integer
    Friend Counter2 As Integer
    Friend Counter3 As Integer
#End Region


End Class
