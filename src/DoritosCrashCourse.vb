Imports PackageX.STFS
Imports PackageX.IO
Imports PackageX.Profile
Imports PackageX.FileSystems.STFS
Imports System.IO
Public Class DoritosCrashCourse
    Public FileFromUSB As Boolean
    Friend str As System.IO.Stream
    ''' <summary>
    ''' This is a GameGPD, whereas CrownModder holds a DashGPD; like str and package, it holds
    ''' Nothing until assigned.
    ''' </summary>
    Friend gpd As PackageX.Profile.GameGPD
    Friend package As STFSContentPackage
    ''' <summary>
    ''' Both needcommit and isaOpenFile start as False until code sets them.
    ''' </summary>
    Friend needcommit As Boolean
    Friend isaOpenFile As Boolean
    Friend FilePath As String
    Friend ShortName As String

End Class
