Imports PackageX.STFS
Imports PackageX.IO
Imports PackageX.Profile
Imports PackageX.FileSystems.STFS


''' <summary>
''' The form keeps its open-file state in fields like these, so its event handlers share it instead
''' of passing values between them.
''' </summary>
Public Class CrownModder
    Public FileFromUSB As Boolean
    Friend FilePath As String
    Friend FileFromSTFSPackage As FileEntry
    Friend TempPath As String
    Friend x As Int32
    Friend num As Int32
    Friend rownum As Int32
    Friend atomicInput As Xbox360IO
    Friend othernum As Int32
    Friend name As Int32
    Friend realname As Int32
    ''' <summary>
    ''' Fields of PackageX types, such as this one and ContainerPackage, hold Nothing until some
    ''' code assigns them.
    ''' </summary>
    Friend gpd As DashGPD
    Friend ContainerPackage As STFSPackage
    Friend atomicNumber As Integer
    Friend atomicCharge As Integer
    Friend atomicWeight As Integer

End Class
