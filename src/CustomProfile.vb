Option Compare Text
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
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
''' Declares an empty public class with no fields or methods. Option Compare Text at the top would
''' make any string comparison in this file case-insensitive.
''' </summary>
Public Class CustomProfile
End Class
