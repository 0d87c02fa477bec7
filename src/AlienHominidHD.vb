Option Compare Text

Imports DevComponents.DotNetBar
Imports PackageX.FileSystems
Imports PackageX
''' <summary>
''' Holds this form's working state: a Stream, an STFSContentPackage, a GameGPD, a SafeName and a
''' Long Flength, plus a public FileFromUSB flag.
''' </summary>
Public Class AlienHominidHD
    Public FileFromUSB As Boolean
    Friend Package As System.IO.Stream
    Friend CreatedPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend GPD As PackageX.Profile.GameGPD
    Friend SafeName As String
    Friend Flength As Long

End Class
