Option Compare Text
Imports System.IO
Imports ABCFileXtractor
Imports PackageX.FileSystems.STFS
Imports PackageX.FileSystems.GOD

Public Class PrisonBreakTheConspiracy
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend PlayerPath As String
    ''' <summary>
    ''' A Long, so the offset can go past the Integer range.
    ''' </summary>
    Friend GotoOffset As Long
    Friend sPath As String
    Friend PlayerString As String
    Friend AppPath As String
    ''' <summary>
    ''' Typed as an STFSContentPackage, the same type the other editors keep under names such as
    ''' Player or GameSTFS.
    ''' </summary>
    Friend PacMan As PackageX.FileSystems.STFS.STFSContentPackage
    Friend SkullsString As String
    Friend oms As System.IO.Stream
End Class
