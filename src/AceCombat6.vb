Option Compare Text

Imports DevComponents.DotNetBar
Imports PackageX.FileSystems
Imports PackageX.Profile
Imports PackageX

''' <summary>
''' Holds this form's state: a public FileFromUSB flag plus TitleID and MaxForce strings, all unset
''' until assigned.
''' </summary>
Public Class AceCombat6
    Public FileFromUSB As Boolean
    Friend TitleID As String
    Friend MaxForce As String

End Class
