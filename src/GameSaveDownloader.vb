Option Compare Text

Imports System.Security.Cryptography
Imports PackageX.PackageXX
Imports PackageX.FileSystems.STFS
Imports PackageX.FileSystems.FATX

Public Class GameSaveDownloader
    ''' <summary>
    ''' Shared fields hold one value across all instances of the form, while LoggedIn and
    ''' MyFavorites belong to each instance.
    ''' </summary>
    Public Shared SiteFolderURL As String
    Public IsWindows7 As Boolean
    Public Shared UserName As String
    Public Shared SQLURL As String
    Public LoggedIn As Boolean
    Public MyFavorites As List(Of Favorite)
    Friend ResultLines As String()
    Friend ResultCount As Integer
End Class
