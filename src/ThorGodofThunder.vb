Option Compare Text
Imports DevComponents
Imports System.IO
Imports Xbox_360_Tools_Infinity.Memory
Imports Xbox_360_Tools_Infinity.Functions
Imports System.Environment
Imports PackageX.XContent.Live
''' <summary>
''' Form holding an STFS package, its stream, a Long size and a save string; its designer half adds
''' one valor integer input with a max checkbox.
''' </summary>
Public Class ThorGodofThunder

    Inherits DevComponents.DotNetBar.Office2007Form 'Class ThorGodOfThunder

    Public FileFromUSB As Boolean
    Dim SaveFile As String
    Dim STFSize As Long
    Dim STFile As PackageX.FileSystems.STFS.STFSContentPackage
    Dim STFstream As Stream
End Class
