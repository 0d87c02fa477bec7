Option Compare Text
Imports System.IO
Imports System.Drawing
Imports PackageX.FileSystems.STFS
Partial Public Class WarhammerKillTeam

#Region "Varibles/Constants"

    Public FileFromUSB As Boolean

    ''' <summary>
    ''' Nothing here gives these Integer fields a value, so each holds zero until it is assigned.
    ''' </summary>
    Friend GV_VG01 As Integer
    Friend GV_VG02 As Integer
    Friend GV_VG03 As Integer
    Friend GV_VG04 As Integer
    Friend GV_TE01 As Integer
    Friend GV_TE02 As Integer
    Friend GV_TE03 As Integer
    Friend GV_TE04 As Integer
    Friend GV_LI01 As Integer
    Friend GV_LI02 As Integer
    Friend GV_LI03 As Integer
    Friend GV_LI04 As Integer
    Friend GV_ST01 As Integer
    Friend GV_ST02 As Integer
    Friend GV_ST03 As Integer

    ''' <summary>
    ''' These reference fields start as Nothing, so code that uses them must assign them first.
    ''' </summary>
    Friend ginfo As Stream
    Friend toload As String
    Friend tenthousand As Integer
    Friend thepackage As STFSContentPackage
    ''' <summary>
    ''' Option Compare Text does not change key lookups in a Dictionary(Of String, Integer); unless
    ''' a comparer is passed when it is created, keys match case-sensitively.
    ''' </summary>
    Friend AchievementsDictionary As Dictionary(Of String, Integer)
    Friend Values As String

#End Region
End Class
