Option Compare Text
Partial Class SaintsRow3
    ''' <summary>
    ''' Wraps one built-in cheat of one of five kinds. Each constructor stores the ID in the field
    ''' for its kind and records the kind in _CheatType. ID and CheatName both switch on _CheatType
    ''' to pick which ID field to read.
    ''' </summary>
    Public Class SR3Cheat
        ''' <summary>
        ''' Only the ID field matching _CheatType is set by a constructor; the other four stay 0,
        ''' and 0 need not be a member of their enum.
        ''' </summary>
        Friend GamePlayCheatID As GamePlayCheatsIDs
        Friend WorldCheatID As WorldCheatsIDs
        Friend VehicleCheatID As VehicleCheatsIDs
        Friend WeaponCheatID As WeaponCheatsIDs
        Friend WeatherCheatID As WeatherCheatsIDs
        Friend isCommented As Boolean
        Friend isHeader As Boolean
        Friend isChecked As Boolean
        Friend isJustActivate As Boolean
        Friend isJustHide As Boolean
        ''' <summary>
        ''' RealMD5 and FixedMD5 are kept exactly as passed; this class neither computes nor
        ''' compares them.
        ''' </summary>
        Friend RealMD5 As String
        Friend FixedMD5 As String
        ''' <summary>
        ''' Friend and writable, so code in the assembly can change the kind after construction. ID
        ''' and CheatName then follow the new kind and read its ID field, which may still be 0.
        ''' </summary>
        Friend _CheatType As Type
        ''' <summary>
        ''' VB picks the overload from the enum type of the first argument. For example, New
        ''' SR3Cheat(GamePlayCheatsIDs.GiveCash, ...) sets _CheatType to Type.GamePlay. The
        ''' parameters share the field names, so Me. is needed to reach the fields.
        ''' </summary>
        Sub New(ByVal GamePlayCheatID As GamePlayCheatsIDs, ByVal RealMD5 As String, ByVal FixedMD5 As String, ByVal isCommented As Boolean, ByVal isHeader As Boolean, ByVal isChecked As Boolean, ByVal isJustActivate As Boolean, ByVal isJustHide As Boolean)
            Me.GamePlayCheatID = GamePlayCheatID
            Me.RealMD5 = RealMD5
            Me.FixedMD5 = FixedMD5
            Me.isCommented = isCommented
            Me.isHeader = isHeader
            Me.isChecked = isChecked
            Me.isJustActivate = isJustActivate
            Me.isJustHide = isJustHide
            _CheatType = Type.GamePlay
        End Sub
        Sub New(ByVal WorldCheatID As WorldCheatsIDs, ByVal RealMD5 As String, ByVal FixedMD5 As String, ByVal isCommented As Boolean, ByVal isHeader As Boolean, ByVal isChecked As Boolean, ByVal isJustActivate As Boolean, ByVal isJustHide As Boolean)
            Me.WorldCheatID = WorldCheatID
            Me.RealMD5 = RealMD5
            Me.FixedMD5 = FixedMD5
            Me.isCommented = isCommented
            Me.isHeader = isHeader
            Me.isChecked = isChecked
            Me.isJustActivate = isJustActivate
            Me.isJustHide = isJustHide
            _CheatType = Type.World
        End Sub
        Sub New(ByVal VehicleCheatID As VehicleCheatsIDs, ByVal RealMD5 As String, ByVal FixedMD5 As String, ByVal isCommented As Boolean, ByVal isHeader As Boolean, ByVal isChecked As Boolean, ByVal isJustActivate As Boolean, ByVal isJustHide As Boolean)
            Me.VehicleCheatID = VehicleCheatID
            Me.RealMD5 = RealMD5
            Me.FixedMD5 = FixedMD5
            Me.isCommented = isCommented
            Me.isHeader = isHeader
            Me.isChecked = isChecked
            Me.isJustActivate = isJustActivate
            _CheatType = Type.Vehicle
            Me.isJustHide = isJustHide
        End Sub
        Sub New(ByVal WeaponCheatID As WeaponCheatsIDs, ByVal RealMD5 As String, ByVal FixedMD5 As String, ByVal isCommented As Boolean, ByVal isHeader As Boolean, ByVal isChecked As Boolean, ByVal isJustActivate As Boolean, ByVal isJustHide As Boolean)
            Me.WeaponCheatID = WeaponCheatID
            Me.RealMD5 = RealMD5
            Me.FixedMD5 = FixedMD5
            Me.isCommented = isCommented
            Me.isHeader = isHeader
            Me.isChecked = isChecked
            Me.isJustActivate = isJustActivate
            _CheatType = Type.Weapon
            Me.isJustHide = isJustHide
        End Sub
        Sub New(ByVal WeatherCheatID As WeatherCheatsIDs, ByVal RealMD5 As String, ByVal FixedMD5 As String, ByVal isCommented As Boolean, ByVal isHeader As Boolean, ByVal isChecked As Boolean, ByVal isJustActivate As Boolean, ByVal isJustHide As Boolean)
            Me.WeatherCheatID = WeatherCheatID
            Me.RealMD5 = RealMD5
            Me.FixedMD5 = FixedMD5
            Me.isCommented = isCommented
            Me.isHeader = isHeader
            Me.isChecked = isChecked
            Me.isJustActivate = isJustActivate
            _CheatType = Type.Weather
            Me.isJustHide = isJustHide
        End Sub
        ''' <summary>
        ''' Returns the stored ID widened to Long. If _CheatType is none of the five kinds, no Case
        ''' matches and the Get falls through, returning 0.
        ''' </summary>
        ReadOnly Property ID() As Long
            Get
                Select Case Me._CheatType
                    Case Type.GamePlay
                        Return GamePlayCheatID
                    Case Type.World
                        Return WorldCheatID
                    Case Type.Vehicle
                        Return VehicleCheatID
                    Case Type.Weapon
                        Return WeaponCheatID
                    Case Type.Weather
                        Return WeatherCheatID
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Default property, so cheat(True) gives the enum member name, such as "GiveCash", and
        ''' cheat(False) gives a spaced display name. The regex puts a space before every capital A
        ''' to Z, and Remove(0, 1) drops the first character: "GiveCash" becomes " Give Cash" and
        ''' then "Give Cash", while "GiveAR55" ends as "Give A R55". With an unknown kind, no Case
        ''' matches and the property returns Nothing.
        ''' </summary>
        Default ReadOnly Property CheatName(ByVal RealName As Boolean) As String
            Get
                Select Case Me._CheatType
                    Case Type.GamePlay
                        If RealName = True Then
                            Return GamePlayCheatID.ToString
                        Else
                            ' Remove(0, 1) relies on the name starting with a capital, which every
                            ' member does. An ID value with no member makes ToString return
                            ' digits, so "123" would lose its first digit and a negative number
                            ' its minus sign.
                            Return System.Text.RegularExpressions.Regex.Replace(GamePlayCheatID.ToString, "([A-Z])", " $1").Remove(0, 1)
                        End If
                    Case Type.World
                        If RealName = True Then
                            Return WorldCheatID.ToString
                        Else
                            Return System.Text.RegularExpressions.Regex.Replace(WorldCheatID.ToString, "([A-Z])", " $1").Remove(0, 1)
                        End If
                    Case Type.Vehicle
                        If RealName = True Then
                            Return VehicleCheatID.ToString
                        Else
                            Return System.Text.RegularExpressions.Regex.Replace(VehicleCheatID.ToString, "([A-Z])", " $1").Remove(0, 1)
                        End If
                    Case Type.Weapon
                        If RealName = True Then
                            Return WeaponCheatID.ToString
                        Else
                            Return System.Text.RegularExpressions.Regex.Replace(WeaponCheatID.ToString, "([A-Z])", " $1").Remove(0, 1)
                        End If
                    Case Type.Weather
                        If RealName = True Then
                            Return WeatherCheatID.ToString
                        Else
                            Return System.Text.RegularExpressions.Regex.Replace(WeatherCheatID.ToString, "([A-Z])", " $1").Remove(0, 1)
                        End If
                End Select
            End Get
        End Property
        ReadOnly Property CheatType() As Type
            Get
                Return _CheatType
            End Get
        End Property
        ''' <summary>
        ''' Numbered from 1, so a _CheatType of 0 matches none of the Case branches in ID and
        ''' CheatName.
        ''' </summary>
        Public Enum Type
            GamePlay = 1
            World = 2
            Vehicle = 3
            Weapon = 4
            Weather = 5
        End Enum

        ''' <summary>
        ''' Declared As Long, but every value here, negative ones included, fits the signed 32-bit
        ''' range. Member names are the text CheatName shows, so renaming one changes both
        ''' CheatName(True) and the display form; for example, NoGangNororiety displays as "No Gang
        ''' Nororiety".
        ''' </summary>
        Public Enum GamePlayCheatsIDs As Long
            GiveCash = 1544351840
            InfiniteSprint = 37225092
            GiveRespect = -587452411
            NoCopNotoriety = 1116326745
            AddPoliceNotoriety = -915771206
            AddGangNotoriety = 1273198639
            NoGangNororiety = -956485064
            HeavenBound = 331855142
        End Enum

        ''' <summary>
        ''' Display text comes straight from these names, so PimpsAndHos shows as "Pimps And Hos"
        ''' and DrunckPedestrains as "Drunck Pedestrains".
        ''' </summary>
        Public Enum WorldCheatsIDs As Long
            Weapons = 1711695808
            GoldenGun = -783592989
            VehicleNoDamage = 625581032
            BloodyMess = 688462004
            VehicleSmash = -867761075
            DrunckPedestrains = 704133043
            Mascots = -1775306177
            PimpsAndHos = 854958908
            Zombies = 817896344
        End Enum

        ''' <summary>
        ''' All members except RepairCar start with Give, so they display as "Give Ambulance" and so
        ''' on. Every capital gets its own space, so GiveVTOL shows as "Give V T O L".
        ''' </summary>
        Public Enum VehicleCheatsIDs As Long
            GiveAmbulance = 1309375899
            GiveAnchor = -1495702659
            GiveAttrazione = -104035531
            GiveBotlegger = -1364550185
            GiveChallenger = 431625265
            GiveCommander = 1140379919
            GiveCondor = 755092095
            GiveEagle = 1265051783
            GiveEstrada = -1530735410
            GiveVTOL = -211496030
            GiveGatMobile = 1459087144
            GiveKenshin = -1721827840
            GiveKnoxvile = -484708971
            GiveMiami = -1434236303
            GiveMunicipal = -1369184281
            GiveNforcer = 2093945214
            GivePeacemaker = -1809692065
            GivePhoenix = -128791046
            GiveQuasar = -1765380383
            GiveReaper = 379121808
            GiveSandstorm = 1292885890
            GiveShark = -289707195
            GiveSpecter = 339054680
            GiveStatusQuo = 699016759
            GiveTaxi = 912853675
            GiveTitan = -280034122
            GiveToad = -649661948
            GiveTornado = 1665708500
            GiveVortex = 1657344916
            GiveVulture = 1368148093
            GiveWidowmaker = 1368679858
            GiveWoodpecker = -90183834
            RepairCar = -1258943492
        End Enum

        ''' <summary>
        ''' Digits stay attached to the text before them: Give45Sheperd shows as "Give45 Sheperd",
        ''' GiveK8Krukov as "Give K8 Krukov" and GiveMCManus2015 as "Give M C Manus2015".
        ''' </summary>
        Public Enum WeaponCheatsIDs As Long
            GiveK8Krukov = -771012453
            Give45Sheperd = 1437536351
            GiveApocaFists = -660326445
            GiveAR55 = 1757715640
            GiveAS3Ultimax = -1501393615
            GiveBaseballBat = -1393693556
            GiveChainsaw = 344889431
            GiveCyberBlaster = 1032726477
            GiveCyberBuster = 89153074
            GiveD4thBlossom = -913737466
            GiveElectricGrenade = 468348109
            GiveFlamethrower = -1932656537
            GiveFlashbang = -1229408194
            GiveGraveDigger = 988091966
            GiveGrenade = -1205631922
            GiveKA1Kobra = -1049634568
            GiveGLG20 = -2075199886
            GiveMCManus2015 = 1872771787
            GiveMiniGun = 1606657754
            GiveMolotov = 1796224735
            GiveNoCturne = 2095062039
            GiveReaperDrone = 143575676
            GiveRiotShield = -551837464
            GiveRPGLauncher = -1340338284
            GiveS3XHammer = 528349238
            GiveSA3Airstrike = -1536379891
            GiveSatchelCharges = 1846319139
            GiveShockHammer = 254920990
            GiveSonicBoom = -539142295
            GiveStunGun = 1569574438
            GiveTekZ10 = -1970087655
            GiveThePenetrator = -1746229969
            GiveViperLaserRifle = -2000738761
        End Enum

        ''' <summary>
        ''' ID returns these values unchanged, and they bear no relation to the Type numbering; for
        ''' example, ClearSkies displays as "Clear Skies".
        ''' </summary>
        Public Enum WeatherCheatsIDs As Long
            ClearSkies = -1217254063
            Overcast = 1856249002
            LightRain = 1157703106
            HeavyRain = -304155679
        End Enum
    End Class
End Class
