Option Compare Text

Imports DevComponents.DotNetBar
Imports PackageX.FileSystems
Imports PackageX.Profile
Imports PackageX
''' <summary>
''' Holds only a public FileFromUSB flag and a TitleID string for this form.
''' </summary>
Public Class Alien_Vs_Predator
    Public FileFromUSB As Boolean
    Friend TitleID As String

End Class
