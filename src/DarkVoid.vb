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
''' Holds state only: a public flag plus Friend fields for an STFS package, a stream, a GameGPD, a
''' string, a Long offset and a points string. There are no methods to read or write them.
''' </summary>
Public Class DarkVoid
    Public FileFromUSB As Boolean
    Friend Package As STFSContentPackage
    Friend stream As System.IO.Stream
    Friend GPDFile As GameGPD
    Friend F1 As String
    ''' <summary>
    ''' As a Long, OFFSET can hold positions past the Integer range, matching Stream.Position, which
    ''' is also a Long.
    ''' </summary>
    Friend OFFSET As Long
    Friend PointsString As String
End Class
