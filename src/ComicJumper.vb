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
''' Holds state only, with no methods: a public Boolean flag, an STFS content package, a stream, a
''' GameGPD and numbered string fields. All but the flag are Friend, so any code in the same
''' assembly can read and set them.
''' </summary>
Public Class ComicJumper
    Public FileFromUSB As Boolean
    ''' <summary>
    ''' Reference fields such as this package, the stream and the GPD start as Nothing, so they must
    ''' be assigned before use.
    ''' </summary>
    Friend Package As STFSContentPackage
    Friend F1 As String
    Friend F2 As String
    Friend stream As System.IO.Stream
    Friend F3 As String
    Friend F4 As String
    Friend GPDFile As GameGPD
    ''' <summary>
    ''' StatString1 through StatString18 are eighteen separate string fields rather than an array,
    ''' so none of them can be reached by index or in a loop.
    ''' </summary>
    Friend StatString1 As String
    Friend StatString2 As String
    Friend StatString3 As String
    Friend StatString4 As String
    Friend StatString5 As String
    Friend StatString6 As String
    Friend StatString7 As String
    Friend StatString8 As String
    Friend StatString9 As String
    Friend StatString10 As String
    Friend StatString11 As String
    Friend StatString12 As String
    Friend StatString13 As String
    Friend StatString14 As String
    Friend StatString15 As String
    Friend StatString16 As String
    Friend StatString17 As String
    Friend StatString18 As String
End Class
