Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
''' <summary>
''' Stream and STFS package are form fields, visible to every member of this form.
''' </summary>
Public Class FIFASoccer12VirtualPro

    Public FileFromUSB As Boolean
    Friend FilePath As String
    Friend PackageStream As Stream
    Friend Package As STFSContentPackage
End Class
