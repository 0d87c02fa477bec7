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
''' Holds state only, with no methods: an STFS package, an array of names, an array of Long values,
''' and two dictionaries. One dictionary maps integers to streams and the other maps strings to
''' integers.
''' </summary>
Public Class DarkSouls
    Public FileFromUSB As Boolean
    Friend Package As STFSContentPackage
    Friend F1 As String
    Friend Names As String()
    ''' <summary>
    ''' Nothing here ties the lengths or order of Names and Values together, so any code that pairs
    ''' them by index must keep them aligned itself.
    ''' </summary>
    Friend Values As Long()
    Friend StatName As String
    ''' <summary>
    ''' Both dictionaries start as Nothing and must be created before use, and since keys are
    ''' unique, adding an existing key throws.
    ''' </summary>
    Friend StreamDictionary As Dictionary(Of Integer, System.IO.Stream)
    Friend Names2 As Dictionary(Of String, Integer)
    Friend DataPath As String
End Class
