Option Compare Text
Imports System.IO
''' <summary>
''' Same state as TheGodfather, but the money field in the designer half is a DoubleInput, not an
''' IntegerInput.
''' </summary>
Public Class TheGodfatherII

    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Dim STFstream As Stream
    Dim STFile As PackageX.FileSystems.STFS.STFSContentPackage
    Dim Game As String
End Class
