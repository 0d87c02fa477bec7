Option Compare Text
Option Strict Off

Imports System.Management
Imports System.Math
Imports System.Drawing.Bitmap
Imports System.Drawing.Drawing2D
Imports System.Drawing.Rectangle
Imports Microsoft.Win32
Imports DevComponents.DotNetBar.Bar
Imports DevComponents.DotNetBar
Imports Xbox_360_Tools_Infinity.ProfileEditor
Imports System.ComponentModel
Imports Xbox_360_Tools_Infinity.Xenon
Imports System.Data.SQLite
Imports System.IO
Imports System.Net
Imports System.Web

Imports System.Web.HttpUtility
Imports PackageX.PackageXX.USB

Partial Public Class Xbox360ToolsInfinity : Inherits DevComponents.DotNetBar.Office2007Form

#Region " Variables "

    ''' <summary>
    ''' Like every Boolean field in this class, these start as False on each new form instance until
    ''' something assigns them.
    ''' </summary>
    Public OpenWithXbox360Tools As Boolean
    Public SaveAchImages As Boolean
    Public LoadTitleInfo As Boolean

    ''' <summary>
    ''' Friend limits these flags to code in the same assembly, while the Public flags around them
    ''' are visible to any caller that holds the form.
    ''' </summary>
    Friend FormLoaded As Boolean
    Friend AchievementsLoaded As Boolean
    Public Showing As Boolean

    ''' <summary>
    ''' Integer fields here start at 0, so reading DriveHDDIndex before it is assigned gives 0
    ''' rather than an error.
    ''' </summary>
    Public DriveHDDIndex As Integer
    Public MyLocation As Point
    Public MySize As Size
    Public DriveIsHDD As Boolean

    ''' <summary>
    ''' The drive state is spread across separate fields (open flag, removed flag, name, path), so
    ''' each one has to be assigned on its own; no single assignment keeps them consistent.
    ''' </summary>
    Public DriveOpen As Boolean
    Public DriveRemoved As Boolean
    Public DriveName As String
    Public DrivePath As String
    Public DeviceSelectorOpen As Boolean
    Public MainPanelNewHeight As Integer
    Public AllowChatSound As Boolean
    Public GameAdderShowDemos As Boolean
    ''' <summary>
    ''' Starts at 0 on a new form instance, the same as ChatAutoReloadIndex and USBLoadedCount.
    ''' </summary>
    Public RefreshChatValue As Integer
    Public IsWindows7 As Boolean

    ''' <summary>
    ''' String fields such as these ID sets start as Nothing, not as an empty string.
    ''' </summary>
    Public ConsoleIDSet1 As String
    Public ConsoleIDSet2 As String
    Public ConsoleIDSet3 As String
    Public ProfileIDSet1 As String
    Public ProfileIDSet2 As String
    Public ProfileIDSet3 As String
    Public DeviceIDSet1 As String
    Public DeviceIDSet2 As String
    Public DeviceIDSet3 As String

    Public Server As String
    Public YourVersion As String
    Public CurrentVersion As String


    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is assigned or ReDim'd. Because
    ''' this file has Option Strict Off, its Integer elements convert to and from EditorIDs with no
    ''' explicit cast, so a number with no matching name (for example 30) is still accepted.
    ''' </summary>
    Public NewEditorIDs() As Integer

    ''' <summary>
    ''' Node references stay Nothing until a tree node is assigned, so any member access before then
    ''' throws NullReferenceException.
    ''' </summary>
    Public ModNode As DevComponents.AdvTree.Node
    Public MainNode As DevComponents.AdvTree.Node

    Public ModFileTrue As Boolean
    Public ModFilePath As String

    ''' <summary>
    ''' Under Option Compare Text, = and &lt;&gt; comparisons of strings in this file, including
    ''' comparisons against LastSearch, ignore case: "halo" = "HALO" is True.
    ''' </summary>
    Public LastSearch As String

    Public USBDriveName As String
    Public USBDriveLetter As String

    Public DeviceView As String

    Public USBLoadedCount As Integer


#Region " Temp Strings "

    Public NullIs As String
    ''' <summary>
    ''' Nothing until a Dictionary is created. Once it exists, Add with a key already present throws
    ''' ArgumentException, while assigning through the indexer replaces the stored value.
    ''' </summary>
    Public LoadedFiles As Dictionary(Of Integer, String)
    Public FRR As String

#End Region

    Public RandR As Boolean
    Public Websitedownloadonly As Boolean
    Public UserName As String
    Public Password As String
    Public PlaySounds As Boolean

    Public StopChatAutoRefresh As Boolean
    Public StopLoginBackgroundWorker As Boolean
    Public LoadingForm As Boolean
    Public ChatAutoReloadIndex As Integer
    Public CurrentRecentFileNode As DevComponents.AdvTree.Node
    Public CurrentTab As SuperTabItem
    Public UserIDs As String


    Public UserEMail As String
    Public UserBirthDate As String
    Public UserIPAddress As String

    'Online Accounts Variables
    Public LoggedIn As Boolean
    Public UserTitle As String
    Public UserID As String
    Public ED As EncryptDecrypt

    ''' <summary>
    ''' The New clause creates the SplashScreen while the form instance is being constructed, before
    ''' the constructor body runs, so Splash is never Nothing on a constructed form unless it is
    ''' reassigned.
    ''' </summary>
    Public Splash As New SplashScreen
    ''' <summary>
    ''' Unlike Splash, these lists have no New clause, so each stays Nothing until a List is
    ''' assigned.
    ''' </summary>
    Public Drives As List(Of Drive)
    Public Editors As List(Of EditorItem)
    Public GearsOfWar2Data As List(Of GearsofWar2.GOW2SaveData)
    Public GearsOfWar3Data As List(Of GearsofWar3.GOW3SaveData)
    Public Profiles As List(Of X3Profile)

    Public Drive As Drive

    ''' <summary>
    ''' With no comparer supplied, a Dictionary(Of String, ...) compares keys ordinally and
    ''' case-sensitively. Option Compare Text does not change this, so "abc" and "ABC" are two
    ''' different keys here even though = treats them as equal.
    ''' </summary>
    Public GameTagCatch As Dictionary(Of String, String)
    Public TitleCatchImages As Dictionary(Of String, Image)

#End Region


    ''' <summary>
    ''' Declared without New, so no WebClient exists until one is assigned.
    ''' </summary>
    Public WC As WebClient
    Public TAC As Boolean
    Public PN As String

    Public TempDirectory As String


    ''' <summary>
    ''' Control does not override Equals, so this dictionary's keys match by control instance rather
    ''' than by name or text.
    ''' </summary>
    Friend ControlEnabledStates As Dictionary(Of Control, Boolean)
    Friend AnimationIndex As Integer
    Friend SettingsLines As String()
    ''' <summary>
    ''' Const values are compiled into each place that uses them, so changing one changes every use
    ''' on the next build.
    ''' </summary>
    Friend Const FormMinimumWidth As Integer = 475
    Friend Const FormMinimumHeight As Integer = 418
    ''' <summary>
    ''' Color is a structure, so an unassigned Color field holds Color.Empty (IsEmpty is True), not
    ''' Black.
    ''' </summary>
    Friend MBoxTextColor As Color

    Friend TintColor As Color

    ''' <summary>
    ''' Backed by Integer, so a value moves to and from plain Integers such as the elements of
    ''' NewEditorIDs.
    ''' </summary>
    Public Enum EditorIDs As Integer
#Region " Editor IDs "
        ''' <summary>
        ''' Every member has an explicit value, so reordering the declarations changes no number. VB
        ''' also compiles a repeated value without error, which would leave two names for one
        ''' number.
        ''' </summary>
        CentBotS50 = 1
        AceCombat6 = 2
        AliceMadnessReturns = 3
        AliensvsPredator = 4
        AngryBarry = 5
        ArmoredCore4 = 6
        AssassinsCreed2 = 7
        AssassinsCreedBrotherhood = 8
        AsterixastheOlympicGames = 9
        Backbreaker = 10
        BakuganBattleBrawlers = 11
        Bastion = 12
        Ben10UltimateAlien = 13
        BionicCommando = 14
        Bioshock = 15
        Bioshock2 = 16
        BladeKitten = 17
        Bladestorm = 18
        BloodDrive = 19
        BlueDragon = 20
        Borderlands = 21
        Bulletstorm = 22
        Carassonne = 23
        CallofDuty4ModernWarfare = 24
        CallofDutyWorldatWar = 25
        CaptainAmericaSuperSoldier = 26
        Catherine = 27
        Crackdown2 = 28
        CrashoftheTitans = 29
        ''' <summary>
        ''' No member uses 30; the numbering jumps from 29 to 31.
        ''' </summary>
        DarkSouls = 31
        DeadIsland = 32
        DeadorAliveXtreme2 = 33
        DeadlyPremonition = 34
        DeadSpace = 35
        DragonAge2 = 36
        DragonAgeOriginsAwakening = 37
        DriverSanFrancisco = 38
        DukeNukemForever = 39
        EarthDefenseForce2017 = 40
        EnchantedArms = 41
        Enslaved = 42
        FalloutNewVegas = 43
        FEAR3 = 44
        FIFASoccer11VirtualPro = 45
        ''' <summary>
        ''' 181 is declared here, out of numeric order, next to the other FIFA entry.
        ''' </summary>
        FIFASoccer12VirtualPro = 181
        FistoftheNorthStarKensRage = 46
        ForzaMotorsport2 = 47
        ForzaMotorsport3 = 48
        ForzaMotorsport3Screenshot = 49
        ForzaMotorsport4 = 50
        ForzaMotorsport4Screenshot = 51
        GForce = 52
        GHP2 = 53
        GearsofWar3 = 54
        GIJoe = 55
        GreenLantern = 56
        GTAIV = 57
        Halo3FilmEditor = 58
        HannahMontana = 59
        HitmanBloodMoney = 60
        HowtoTrainYourDragon = 61
        ImportTunerChallenge = 62
        Ironman2 = 63
        Jumper = 64
        JustCause2 = 65
        KaneandLunch2 = 66
        KnightsContract = 67
        KungFuPanda = 68
        Left4Dead = 69
        Left4Dead2 = 70
        LegoBatman = 71
        LegoStarWars2 = 72
        LIMBO = 73
        LostPlanet2 = 74
        LostOdyssey = 75
        Luxor2 = 76
        MafiaII = 77
        MagnaCarta2 = 78
        MegaMan10 = 79
        Metro2033 = 80
        MidnightClubLA = 81
        MiniNinjas = 82
        MLB2K10 = 83
        MLB2K11 = 84
        ModernWarfare2 = 85
        MonstersvsAliens = 86
        MortalKombat = 87
        NarutoUltimateNinjaStorm2 = 88
        NaughtyBear = 89
        NBA2K10 = 90
        NBA2K11 = 91
        NBA2K12 = 92
        NBAStreetHomecourt = 93
        NeedforSpeedHotPursuit = 94
        NeedforSpeedShift = 95
        NeedforSpeedShift2 = 96
        Nier = 97
        NinetyNineNights = 98
        PacmanCE = 99
        PennyArcade = 100
        PGR3 = 101
        PGR4 = 102
        PortalStillAlive = 103
        PrisonBreaktheConspiracy = 104
        Prototype = 105
        Rango = 106
        RealSteel = 107
        RecordofAgarestWar = 108
        RedDeadRedemption = 109
        ResidentEvil4 = 110
        ResidentEvil5 = 111
        ResidentEvilCodeVeronica = 112
        SaintsRow = 113
        SaintsRow2 = 114
        SaintsRowTheThird = 115
        ScrapMetal = 116
        ShadowComplex = 117
        ShadowsoftheDamned = 118
        ShrekTheThird = 119
        Skyrim = 120
        SonicUnleashed = 121
        SoulCaliburIV = 122
        SpidermanEdgeofTime = 123
        SpidermanFriendorFoe = 124
        SpidermanShatteredDimensions = 125
        Splatterhouse = 126
        SplitSecond = 127
        TalesofVesperia = 128
        TestDriveUnlimited = 129
        TestDriveUnlimited2 = 130
        TheClub = 131
        TheDishwasher = 132
        TheLastRemnant = 133
        TheCursedCrusade = 134
        TheOrangeBox = 135
        ThorGodofThunder = 136
        TigerWoods11 = 137
        TigerWoods12 = 138
        TopSpin4 = 139
        TransformersRevengeoftheFallen = 140
        ''' <summary>
        ''' 141 and 142 are unused; the numbering goes from 140 to 143.
        ''' </summary>
        VivaPinata = 143
        WarhammerKillTeam = 144
        WayoftheSamurai3 = 145
        Wet = 146
        WheretheWildThingsAre = 147
        YuGiOh5Ds = 148
        AchievementUnlocker = 149
        Astropop = 150
        AvatarColorChanger = 151
        BlacklightTangoDown = 152
        Breach = 153
        BulletstormEchoMode = 154
        CallofDuty4ModernWarfareProfile = 155
        CallofDutyBlackOps = 156
        CallofDutyWorldatWarProfile = 157
        CastleCrashers = 158
        ComicJumper = 159
        CrownModder = 160
        DoritosCrashCourse = 161
        DoritosDashofDestruction = 162
        GearsofWarProfile = 163
        Halo3 = 164
        HaloODST = 165
        HexicHD = 166
        MarbleBlastUltra = 167
        RainbowSixVegas = 168
        RainbowSixVegas2 = 169
        RedFactionArmageddon = 170
        RedFactionGuerrilla = 171
        SaintsRowTheThirdStats = 172
        Swarm = 173
        UNO = 174
        UNORush = 175
        Yaris = 176
        ''' <summary>
        ''' 177 is unused between 176 and 178.
        ''' </summary>
        EAResigner = 178
        GamerPicturePackCreator = 179
        GamerTagViewer = 180
        ''' <summary>
        ''' The values from 191 down to 182 are declared in descending order, so reading the list
        ''' top to bottom does not show the next number in sequence.
        ''' </summary>
        AlienHominidHD = 191
        BoomBoomRocket = 190
        DarkVoid = 189
        FiveTHGrader = 188
        Fracture = 187
        Ilomilo = 186
        NPluse = 185
        PlantsVSZombies = 184
        SouthPark = 183
        SplosionMan = 182
        SonicGenerations = 192
        SonicAdventure = 193
        NeedForSpeedMostWanted = 194
        Monopoly = 195
        NeverDead = 196
        SoulCaliburV = 197
        CallofDuty2Profile = 198
        ''' <summary>
        ''' 199 and 200 are unused; the numbering goes from 198 to 201.
        ''' </summary>
        ThemeCreator = 201
        GameSaveDownloader = 202
        MotoGP6 = 203
        MotoGP7 = 204
        NinjaBlade = 205
        CabelasBGH2012 = 206
        Doom = 207
        ModernWarfare3 = 208
        RidgeRacerUnbounded = 209
        ArmyofTWOTFD = 210
        ArmyofTwo = 211
        TigerWoodsPGATOUR13 = 212
        GearsofWar2 = 213
        PerfectDarkZero = 214
        TrialsEvolution = 215
        SilentHillHD = 216
        SSX = 217
        ArmoredCoreV = 218
        TheGodfatherII = 219
        TheGodfather = 220
        PROTOTYPE2 = 221
        Battleship = 222
        Mercenaries2 = 223
        Bloodforge = 224
        SummerStars2012 = 225
        ''' <summary>
        ''' 226 is the highest value in the enum. Any new member needs a number above this or one of
        ''' the gaps (30, 141, 142, 177, 199, 200).
        ''' </summary>
        RacePro = 226
#End Region
    End Enum

#Region " Achievement Variables "

    ''' <summary>
    ''' All four achievement lists are Nothing until a List is assigned, so enumerating one before
    ''' then throws.
    ''' </summary>
    Friend MyAchievements As List(Of X3TAchievements)
    Friend OtherUsersAchievements As List(Of X3TAchievements)
    Friend AchievementCounts As List(Of X3TAchievementCount)
    Friend FilteredAchievements As List(Of X3TAchievements)

    Friend NewsLines As String()
    Friend TitleIDs As List(Of String)

#End Region

    Public SiteURL As String
    Public SiteFolderURL As String

    Friend ChatLines As String()

#Region " USB Variables "
    Public InvalidProcesses() As String
    Public Files As List(Of String)
    ''' <summary>
    ''' With WithEvents, assigning a new watcher to this field moves every handler declared with
    ''' Handles m_MediaConnectWatcher from the old instance to the new one, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Public WithEvents m_MediaConnectWatcher As ManagementEventWatcher

#End Region

    ''' <summary>
    ''' None = 0 is the value an unassigned ContentTypes variable holds.
    ''' </summary>
    Public Enum ContentTypes As Integer
        None = 0
        SavedGame = 1
        Marketplace = 2
        Publisher = 3
        ''' <summary>
        ''' From IPTVDVR up to Xbox360Title the values step by &amp;H1000: &amp;H1000 = 4096,
        ''' &amp;H7000 = 28672.
        ''' </summary>
        IPTVDVR = &H1000
        IPTVPauseBuffer = &H2000
        XNACommunity = &H3000
        InstalledXbox360Title = &H4000
        XboxTitle = &H5000
        SocialTitle = &H6000
        Xbox360Title = &H7000
        SystemUpdateStoragePack = &H8000
        AvatarAsset = &H9000
        ''' <summary>
        ''' From here the step is &amp;H10000: Profile = &amp;H10000 = 65536, GamerPicture =
        ''' &amp;H20000 = 131072, up to LicenseStore = &amp;HF0000.
        ''' </summary>
        Profile = &H10000
        GamerPicture = &H20000
        ThematicSkin = &H30000
        Cache = &H40000
        StorageDownload = &H50000
        XboxSavedGame = &H60000
        XboxDownload = &H70000
        GameDemo = &H80000
        Video = &H90000
        GameTitle = &HA0000
        Installer = &HB0000
        GameTrailer = &HC0000
        Arcade = &HD0000
        XNA = &HE0000
        LicenseStore = &HF0000
        ''' <summary>
        ''' The step grows again to &amp;H100000: Movie = 1048576, TV = 2097152, up to ViralVideo =
        ''' &amp;H600000.
        ''' </summary>
        Movie = &H100000
        TV = &H200000
        MusicVideo = &H300000
        Promotional = &H400000
        PodcastVideo = &H500000
        ViralVideo = &H600000
    End Enum

#Region " File Enums "

    ''' <summary>
    ''' Backed by Long, so the members do not convert implicitly to or from ContentTypes or
    ''' EditorIDs values, which are Integer.
    ''' </summary>
    Public Enum FileType As Long
        ''' <summary>
        ''' Unknown = 0 is the default value of an unassigned FileType variable.
        ''' </summary>
        Unknown = &H0
        CON = &H434F4E20
        LIVE = &H4C495645
        PIRS = &H50495253
        Music = &H464D494D
        GPD = &H58444246
    End Enum

#End Region

    ''' <summary>
    ''' Lists the editors in EditorsListView, in the order of Editors.
    ''' </summary>
    Private Sub Xbox360ToolsInfinity_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Editors = New List(Of EditorItem)
        Editors.Add(New EditorItem With {.Name = "Gamer Tag Viewer", .ID = EditorIDs.GamerTagViewer})
        Editors.Add(New EditorItem With {.Name = "Saints Row", .ID = EditorIDs.SaintsRow})
        Editors.Add(New EditorItem With {.Name = "Pac-Man CE", .ID = EditorIDs.PacmanCE})
        Editors.Add(New EditorItem With {.Name = "Forza Motorsport 3 Screenshots", .ID = EditorIDs.ForzaMotorsport3Screenshot})
        Editors.Add(New EditorItem With {.Name = "Top Spin 4", .ID = EditorIDs.TopSpin4})
        Editors.Add(New EditorItem With {.Name = "Transformers 2", .ID = EditorIDs.TransformersRevengeoftheFallen})
        Editors.Add(New EditorItem With {.Name = "Trials Evolution", .ID = EditorIDs.TrialsEvolution})
        Editors.Add(New EditorItem With {.Name = "UFC 2009"})
        Editors.Add(New EditorItem With {.Name = "Total Miner"})
        Editors.Add(New EditorItem With {.Name = "Tiger Woods PGA Tour 11", .ID = EditorIDs.TigerWoods11})
        Editors.Add(New EditorItem With {.Name = "Tiger Woods PGA Tour 12", .ID = EditorIDs.TigerWoods12})
        Editors.Add(New EditorItem With {.Name = "Tiger Woods PGA Tour 13", .ID = EditorIDs.TigerWoodsPGATOUR13})
        For Each Editor As EditorItem In Editors
            EditorsListView.Items.Add(Editor.Name)
        Next
    End Sub

    Private Sub EditorsListView_ItemActivate(ByVal sender As Object, ByVal e As EventArgs) Handles EditorsListView.ItemActivate
        OpenEditor(Editors(EditorsListView.SelectedIndices(0)))
    End Sub

    ''' <summary>
    ''' Shows the window of the editor; for an editor that opens a save given to it, asks for that
    ''' save first.
    ''' </summary>
    Friend Sub OpenEditor(ByVal Editor As EditorItem)
        Select Case Editor.ID
            Case EditorIDs.GamerTagViewer
                GamerTagViewer.Show()
            Case EditorIDs.SaintsRow
                SaintsRow1.Show()
            Case EditorIDs.PacmanCE
                Dim OpenDialog As New OpenFileDialog
                If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    PacmanCE.PlayerPath = OpenDialog.FileName
                    PacmanCE.Show()
                End If
            Case EditorIDs.ForzaMotorsport3Screenshot
                If ForzaMotorsport3Screenshot.OpenFM3Package() Then ForzaMotorsport3Screenshot.Show()
            Case EditorIDs.TopSpin4
                TopSpin4.Show()
            Case EditorIDs.TransformersRevengeoftheFallen
                Transformers2.Show()
            Case EditorIDs.TrialsEvolution
                TrialsEvolution.Show()
            Case EditorIDs.TigerWoods11
                TigerWoodsPGATour11.Show()
            Case EditorIDs.TigerWoods12
                TigerWoodsPGATour12.Show()
            Case EditorIDs.TigerWoodsPGATOUR13
                TigerWoodsPGATour13.Show()
            Case Else
                If Editor.Name = "UFC 2009" Then UFC2009.Show()
                If Editor.Name = "Total Miner" Then TotalMiner.Show()
        End Select
    End Sub

End Class
