Option Compare Text

''' <summary>
''' Partial form class; its designer half pairs Truck and TRex inputs for levels one to six, plus a
''' total for each, every input with its own max check box.
''' </summary>
Public Class DoritosDashofDestruction

    Public FileFromUSB As Boolean
    Friend GameDifficulty As String
    ''' <summary>
    ''' Typed as an STFS content package from the PackageX library.
    ''' </summary>
    Friend con As PackageX.FileSystems.STFS.STFSContentPackage
    Friend file_037639BE As String
    Friend file_04BD07C9 As String
    Friend file_0BD749E6 As String
    Friend file_0C36BEE1 As String
    Friend file_10FDC197 As String
    Friend file_150A6DA4 As String
    Friend file_1D4C0519 As String
    Friend file_351F72D2 As String
    Friend file_43463015 As String
    Friend file_48BA1F27 As String
    Friend file_551C0078 As String
    ''' <summary>
    ''' A raw Stream, held alongside the typed GameGPD profile on the next line.
    ''' </summary>
    Friend OpenFile As System.IO.Stream
    Friend Profile As PackageX.Profile.GameGPD
    Friend file_5D56074B As String
    Friend file_6302E212 As String
    Friend file_7C05F04F As String
    Friend file_7DD09D6C As String
    Friend file_9B2CC744 As String
End Class
