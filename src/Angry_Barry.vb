Option Compare Text

Imports DevComponents.DotNetBar
Imports PackageX.FileSystems
Imports PackageX
Imports System.IO
''' <summary>
''' Holds this form's state: a public FileFromUSB flag, a TitleID string, an STFSContentPackage and
''' its Stream.
''' </summary>
Public Class Angry_Barry
    Public FileFromUSB As Boolean
    Friend TitleID As String
    Friend CreatedPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend Package As System.IO.Stream

End Class
