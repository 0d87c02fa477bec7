Option Compare Text
Imports DevComponents.AdvTree
Imports System.IO
Imports System.Math
Imports DevComponents.DotNetBar
Imports PackageX
''' <summary>
''' Holds the state of a save editor form: whether the file came from USB, the open STFS content
''' package, an input stream, and the stat names and values.
''' </summary>
Public Class NeedForSpeedMostWanted

    Public FileFromUSB As Boolean
    Friend Case1Username As String
    Friend NFSmwMoneyInput As System.IO.Stream
    Friend BaseStatArea() As String
    Friend StatBytes() As Long
    Friend StatNames() As String
    Friend CurrentSTFSPackage As PackageX.FileSystems.STFS.STFSContentPackage
End Class
