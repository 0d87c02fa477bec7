Imports System.IO
Imports System.Windows.Forms

Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar


''' <summary>
''' Holds the state of the open save that this form's code shares: its path and name, the STFS
''' content package, the underlying stream, a save location and a USB flag.
''' </summary>
Public Class SpidermanFriendorFoe
    Public FileFromUSB As Boolean
    Friend CurrentOpenFile As String
    Friend CurrentOpenFileName As String
    Friend FileIO As PackageX.FileSystems.STFS.STFSContentPackage
    Friend MainFileStream As System.IO.Stream
    Friend SaveLocation As String
End Class
