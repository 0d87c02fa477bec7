Option Compare Text
Imports System.IO
Imports Xbox_360_Tools_Infinity.Memory
Imports Xbox_360_Tools_Infinity.Functions
Imports System.Environment
Imports PackageX.XContent.Live

''' <summary>
''' Form holding an opened STFS package, its stream, a second stream and flags; the designer half of
''' this partial class adds the toolbar, panels and two tree views.
''' </summary>
Public Class The_Dishwasher

    Inherits DevComponents.DotNetBar.Office2007Form 'Class The_Dishwasher

    Public FileFromUSB As Boolean
    Dim STFile As PackageX.FileSystems.STFS.STFSContentPackage
    Dim STFstream As Stream
    Dim Opened As Boolean
    Dim SaveStream As Stream
    Dim PE As Boolean
    Dim SaveName As String
End Class
