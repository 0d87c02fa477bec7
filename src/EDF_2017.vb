Option Compare Text

''' <summary>
''' Partial form class; its designer half adds weapon and mission check boxes and a stamina input
''' with a max option.
''' </summary>
Public Class EDF_2017

    Public FileFromUSB As Boolean
    Friend con As PackageX.FileSystems.STFS.STFSContentPackage
    Friend prof As System.IO.Stream
    Friend file_0000002F As String
    Friend file_00020003 As String
End Class
