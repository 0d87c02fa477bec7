Option Compare Text

''' <summary>
''' Joins its designer partial, so Package, Entry and Offset sit on the same form as ExperienceInput
''' and RanksBox.
''' </summary>
Public Class BlacklightTangoDown
    Public FileFromUSB As Boolean

    Friend FilePath As String
    ''' <summary>
    ''' This offset is an Integer, unlike the Long offsets in Bladestorm and Block.
    ''' </summary>
    Friend Offset As Integer
    Friend ExtractDirectory As String
    Friend Package As PackageX.STFS.STFSPackage
    Friend Entry As PackageX.STFS.FileEntry

    ''' <summary>
    ''' Private, so only this class can name a rank. The values rise strictly from 0 to 900000 and
    ''' all fit in Integer; for example, Rank2 = 800 and Rank3 = 2400 are 1600 apart.
    ''' </summary>
    Private Enum Ranks As Integer
        Rank1 = 0
        Rank2 = 800
        Rank3 = 2400
        Rank4 = 3800
        Rank5 = 6200
        Rank6 = 9000
        Rank7 = 12500
        Rank8 = 16800
        Rank9 = 19900
        Rank10 = 23000
        Rank11 = 27000
        Rank12 = 31000
        Rank13 = 35000
        Rank14 = 39000
        Rank15 = 43000
        Rank16 = 47000
        Rank17 = 51000
        Rank18 = 55000
        ''' <summary>
        ''' From here the step is 8000 up to Rank29 = 140000. It is 10000 up to Rank40 = 250000,
        ''' 15000 up to Rank50, 20000 up to Rank60, and 30000 up to Rank70 = 900000.
        ''' </summary>
        Rank19 = 60000
        Rank20 = 68000
        Rank21 = 76000
        Rank22 = 84000
        Rank23 = 92000
        Rank24 = 100000
        Rank25 = 108000
        Rank26 = 116000
        Rank27 = 124000
        Rank28 = 132000
        Rank29 = 140000
        Rank30 = 150000
        Rank31 = 160000
        Rank32 = 170000
        Rank33 = 180000
        Rank34 = 190000
        Rank35 = 200000
        Rank36 = 210000
        Rank37 = 220000
        Rank38 = 230000
        Rank39 = 240000
        Rank40 = 250000
        Rank41 = 265000
        Rank42 = 280000
        Rank43 = 295000
        Rank44 = 310000
        Rank45 = 325000
        Rank46 = 340000
        Rank47 = 355000
        Rank48 = 370000
        Rank49 = 385000
        Rank50 = 400000
        Rank51 = 420000
        Rank52 = 440000
        Rank53 = 460000
        Rank54 = 480000
        Rank55 = 500000
        Rank56 = 520000
        Rank57 = 540000
        Rank58 = 560000
        Rank59 = 580000
        Rank60 = 600000
        Rank61 = 630000
        Rank62 = 660000
        Rank63 = 690000
        Rank64 = 720000
        Rank65 = 750000
        Rank66 = 780000
        Rank67 = 810000
        Rank68 = 840000
        Rank69 = 870000
        Rank70 = 900000
    End Enum
End Class
