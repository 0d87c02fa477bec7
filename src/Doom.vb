Option Compare Text

''' <summary>
''' Partial form class; its designer half adds the stats list view, value input, and max, set-all
''' and reset buttons.
''' </summary>
Public Class Doom

    Public FileFromUSB As Boolean
    Friend GameVersion As String
    ''' <summary>
    ''' Typed as Long, so entries can hold values beyond the Integer range.
    ''' </summary>
    Friend StaticValues As Long()
    Friend Strings As String()
    Friend con As PackageX.FileSystems.STFS.STFSContentPackage
    Friend profile As System.IO.Stream
End Class
