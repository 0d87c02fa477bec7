Option Compare Text
Imports PackageX.Extensions
Imports PackageX.FileSystems.STFS

''' <summary>
''' Joins the Bioshock designer partial, so these fields live on the same form as CashInput,
''' AdamInput and the toolbar buttons.
''' </summary>
Public Class Bioshock
    Public FileFromUSB As Boolean

    Friend STFSFilePath As String
    ''' <summary>
    ''' No New appears here, so this stays Nothing until assigned.
    ''' </summary>
    Friend STFSPackage As STFSContentPackage
    Friend OpenedFileName As String
    Friend Files As PackageX.Other.Zip
    Friend FilenamesList As String
    Friend OpenedFileShortName As String
    Friend OpenedDirectory As String
    Friend COD4XLive As Integer
    Friend AppData As String
    Friend ExtractDirectory As String
End Class
