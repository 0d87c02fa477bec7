Option Compare Text
Imports DevComponents.DotNetBar
Imports Xbox_360_Tools_Infinity.Helpers
Imports PackageX.Media
Imports PackageX.FileSystems.STFS
Imports System.Security.Cryptography
Imports PackageX
''' <summary>
''' Extraction form state; the designer part adds song, artist, album and genre labels, four text
''' boxes and an extract button.
''' </summary>
Public Class MusicExtractor

    'Classes
    Friend SongFile As MusicFile
    Friend DiskImage As String
    Friend IsFileScan As Boolean

End Class
