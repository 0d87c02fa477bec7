Option Compare Text
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports System.IO
Imports PackageX.IO
Imports PackageX.FileSystems.STFS
Imports PackageX.STFS
Imports PackageX
Imports PackageX.LIVE.Con
Imports PackageX.SVOD
Imports PackageX.JRPC
Imports PackageX.Profile
Imports PackageX.Files
Imports PackageX.Resources_and_Localisation
Imports PackageX.Graphics
Imports System.Net.Sockets
Imports PackageX.IO.Hashing
Imports System.Security.Cryptography

''' <summary>
''' Holds state only, with no methods: an STFS package and stream, an integer stat selection, stat
''' name strings and several integer-keyed dictionaries. Two of these form Original and Current
''' pairs, one pair with Long values and the other with Integer values.
''' </summary>
Public Class DeadIsland
    Public FileFromUSB As Boolean
    Friend F1 As String
    Friend Package As STFSContentPackage
    Friend stream As System.IO.Stream
    Friend CurrentSelectedStatID As Integer
    ''' <summary>
    ''' Each Original and Current pair shares its key and value types, so the two can be compared
    ''' key by key. Like every dictionary here, each one is Nothing until created.
    ''' </summary>
    Friend OriginalValues As Dictionary(Of Integer, Long)
    Friend CurrentValues As Dictionary(Of Integer, Long)
    Friend OriginalValues2 As Dictionary(Of Integer, Integer)
    Friend CurrentValues2 As Dictionary(Of Integer, Integer)
    Friend AllStatNames As String()
    Friend F2 As String
    Friend StatName As String
    Friend AllStatsCurValues As Dictionary(Of Integer, Long)
    Friend DataPath As String
End Class
