Option Compare Text
Imports PackageX.FileSystems.STFS
''' <summary>
''' Only holds a package path, an opened STFS package and a USB flag; defines no behaviour.
''' </summary>
Public Class ForzaMotorsport4Screenshot
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend strFM4PackagePath As String
    Friend myFM4Ext As STFSContentPackage

End Class
