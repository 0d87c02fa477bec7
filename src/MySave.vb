Option Compare Text
Imports System.Security.Cryptography.X509Certificates
Imports xbox_360_tools_infinity.Helpers
Imports PackageX.Runtime
Imports PackageX.DataRepresentation
Imports PackageX.PackageXX
Imports PackageX.Media
Imports PackageX.DataX.Title

''' <summary>
''' User control whose designer part adds the save list with title, game, likes and downloads
''' columns and a loading panel.
''' </summary>
Public Class MySave
    '''''''''''''''''''''''''
    ''' CLASS DECLARATION '''
    '''''''''''''''''''''''''
    Friend IsLoading As Boolean

End Class
