Option Compare Text

Imports PackageX
Imports PackageX.DataFormats
Imports PackageX.DataConverter
Imports PackageX.FileSystems
Imports PackageX.Profile
Imports System.Windows.Forms

''' <summary>
''' Keeps the state a form needs around an STFS content package: the package and a stream, a GameGPD
''' profile, string offsets with Long lengths, a Long read count, a path and a type string.
''' </summary>
Public Class SaintsRow3Online

    Public FileFromUSB As Boolean
    Dim SR3STFS As STFS.STFSContentPackage
    Dim NumRead As Long
    Dim OffSetStat() As String
    Dim LenStat() As Long
    Dim PathStat As String
    Dim SR3Stream As System.IO.Stream
    Dim ProfileGPD As GameGPD
    Dim StatType As String

End Class
