Option Compare Text

''' <summary>
''' Partial form class; its designer half shows progress and lastdcp rich text boxes on two tab
''' panels.
''' </summary>
Public Class DukeNukemForever

    Public FileFromUSB As Boolean
    Friend con As String
    ''' <summary>
    ''' Held separately from the lastdcp chunk stream below.
    ''' </summary>
    Friend dcpprogressStream As System.IO.Stream
    Friend lastdcpchunkStream As System.IO.Stream
    Friend package As PackageX.FileSystems.STFS.STFSContentPackage
End Class
