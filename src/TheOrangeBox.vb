Option Compare Text
Imports System.IO
Imports Xbox_360_Tools_Infinity.Memory
Imports Xbox_360_Tools_Infinity.Functions
Imports System.Environment
Imports PackageX.XContent.Live
''' <summary>
''' Form with five streams named after its five tabs, each tab showing a data grid, plus one STFS
''' package and two save strings.
''' </summary>
Public Class TheOrangeBox

    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Dim _Portal, _EP2, _TF2, _Episodic As System.IO.Stream
    Dim _HL2 As System.IO.Stream
    Dim STFile As PackageX.FileSystems.STFS.STFSContentPackage
    Dim SaveFile, SaveName As String

End Class
