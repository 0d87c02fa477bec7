Option Compare Text
Imports System
Imports System.IO
Imports PackageX.FileSystems.STFS

Public Class PerfectDarkZero
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend OldValue As String
    ''' <summary>
    ''' An array of Long offsets, so several positions can be stored rather than the single one
    ''' PrisonBreakTheConspiracy keeps.
    ''' </summary>
    Friend GotoOffset As Long()
    Friend PlayerString As String
    Friend GameSTFS As STFSContentPackage
    Friend Stream As Stream
End Class
