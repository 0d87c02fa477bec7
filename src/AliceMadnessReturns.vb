Option Compare Text

Imports DevComponents.DotNetBar
Imports PackageX.FileSystems
Imports PackageX.Profile
Imports PackageX
''' <summary>
''' Holds this form's open-file state: a Stream, a SafeName, a Long Flength and an
''' STFSContentPackage reference, plus a public FileFromUSB flag and a TitleID string.
''' </summary>
Public Class AliceMadnessReturns
    Public FileFromUSB As Boolean
    Friend TitleID As String
    Friend Package As System.IO.Stream
    Friend SafeName As String
    Friend Flength As Long
    Friend CreatedPackage As PackageX.FileSystems.STFS.STFSContentPackage

End Class
