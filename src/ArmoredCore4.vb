Option Compare Text

Imports DevComponents.DotNetBar
Imports PackageX.FileSystems
Imports PackageX.Profile
Imports PackageX

''' <summary>
''' Holds this form's state: a public FileFromUSB flag plus TitleName, TitleID and UnlockedLV
''' strings.
''' </summary>
Public Class ArmoredCore4
    Public FileFromUSB As Boolean
    Friend TitleName As String
    Friend TitleID As String
    Friend UnlockedLV As String

End Class
