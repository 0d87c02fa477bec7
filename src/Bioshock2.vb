Option Compare Text
Imports PackageX.Extensions
Imports PackageX.FileSystems.STFS

''' <summary>
''' Joins the Bioshock2 designer partial, so these fields share one Office2007Form instance with
''' CashInput, AdamInput and the toolbar buttons.
''' </summary>
Public Class Bioshock2
    Public FileFromUSB As Boolean

    Friend STFSFilePath As String
    Friend STFSPackage As STFSContentPackage
    Friend OpenedFileName As String
    Friend Files As PackageX.Other.Zip
    Friend FilenamesList As String
    Friend OpenedFileShortName As String
    Friend OpenedDirectory As String
    ''' <summary>
    ''' Starts at 0, like every Integer field here.
    ''' </summary>
    Friend COD4XLive As Integer
    Friend AppData As String
    Friend ExtractDirectory As String
End Class
