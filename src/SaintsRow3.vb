Option Compare Text
Imports System.Data.SQLite
Imports System.IO
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports PackageX.FileSystems
Imports PackageX.FileSystems.STFS
Imports PackageX.PackageXX

Partial Public Class SaintsRow3
    Inherits Office2007Form
    Public Vehicles As List(Of SR3Vehicle)
    ''' <summary>
    ''' Upgrade flags keyed by text; the Dictionary uses its default case-sensitive ordinal
    ''' comparer, since Option Compare Text does not apply to it.
    ''' </summary>
    Public UpgradesList As Dictionary(Of String, Boolean)
    Public FileFromUSB As Boolean
    Friend STFSPackage As STFSContentPackage
    Friend PackageStream As System.IO.Stream
    Friend PackagePath As String
    ''' <summary>
    ''' Holds cheats of all five kinds in one list; CheatType tells them apart.
    ''' </summary>
    Friend CheatsList As List(Of SR3Cheat)
    Friend Reader As PackageX.PackageXX.ReaderX
    Friend Writer As PackageX.PackageXX.WriterX
    Friend SaveFileName As String
    Friend IsFileOpen As Boolean
    Friend FileNames As List(Of String)
End Class
