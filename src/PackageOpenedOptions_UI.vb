Option Compare Text
''' <summary>
''' The dialog of options for an opened package: the package, whether it came from a device and its
''' path. The Forza Motorsport 3 screenshot editor's Package Explorer button shows it with no
''' package, so it opens with its title and a Close button and nothing more.
''' </summary>
Public Class PackageOpenedOptions_UI
    Inherits DevComponents.DotNetBar.Office2007Form

    Public Sub New(ByVal Package As PackageX.STFS.STFSPackage, ByVal FileFromUSB As Boolean, ByVal FilePath As String)
        InitializeComponent()
    End Sub
End Class
