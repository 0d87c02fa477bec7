Option Compare Text
Imports PackageX.FileSystems.STFS

Public Class Bloodforge
    ''' <summary>
    ''' Holds Block objects, and each one carries its own BlockItems. It is declared without New, so
    ''' it is Nothing until assigned.
    ''' </summary>
    Public Blocks As List(Of Block)
    Public FileFromUSB As Boolean

    Friend SaveFilePath As String
    Friend SaveExists As Boolean
    Friend Package As STFSContentPackage
    Friend Stream As IO.Stream
End Class
