Option Compare Text
Imports PackageX.PackageXX
Partial Class SaintsRow3
    ''' <summary>
    ''' Holds one garage vehicle: its VehicleIDs member, tuning sizes, two colours, a raw byte array
    ''' and an Index, each behind a plain property. ID, Name and RealName turn the ID into text. The
    ''' remaining read-only properties expose Friend fields that nothing in this class assigns.
    ''' </summary>
    Public Class SR3Vehicle
        ''' <summary>
        ''' Public field, so it can be changed directly even though ID has no setter.
        ''' </summary>
        Public xVehicleID As VehicleIDs
        Friend bFrontRimSize As Byte
        Friend bFrontTireWidth As Byte
        Friend bRearRimSize As Byte
        ''' <summary>
        ''' Kept as text even though BackTireWidthSize takes and returns a Byte.
        ''' </summary>
        Friend sRearTireWidth As String
        Friend bAdvancedPerformance As Byte
        Friend Underglow As System.Drawing.Color
        Friend bIsPerformanceUnlockAll As Boolean
        Friend RoofColor As System.Drawing.Color
        Friend bFaceOff As Byte
        Friend bPositionOnStack As Byte
        Friend wrtName As String
        Friend _Writer As WriterX
        Friend lSize As Integer
        Friend _Reader As ReaderX
        ''' <summary>
        ''' Read through IsVehicleData; nothing in this class assigns it, so it stays False until
        ''' the Friend field is written.
        ''' </summary>
        Friend _IsVehicleData As Boolean
        Friend _IsVehicleNotUnlocked As Boolean
        Friend _FileDataLength As Integer
        Friend _BaseData As Object
        Friend _MaxFileDataLength As Long
        Friend _Index As Integer
        Friend _Data As Byte()

        Public Property Reader() As ReaderX
            Get
                Return _Reader
            End Get
            Set(ByVal value As ReaderX)
                _Reader = value
            End Set
        End Property
        Public Property Writer() As WriterX
            Get
                Return _Writer
            End Get
            Set(ByVal value As WriterX)
                _Writer = value
            End Set
        End Property
        ''' <summary>
        ''' Wraps lSize, which is separate from _Data; nothing here keeps DataLength equal to
        ''' Data.Length.
        ''' </summary>
        Public Property DataLength() As Integer
            Get
                Return lSize
            End Get
            Set(ByVal value As Integer)
                lSize = value
            End Set
        End Property
        ''' <summary>
        ''' Get and Set pass the array reference itself, so changes made through the returned array
        ''' change this vehicle's bytes.
        ''' </summary>
        Public Property Data() As Byte()
            Get
                Return _Data
            End Get
            Set(ByVal value As Byte())
                _Data = value
            End Set
        End Property
        ''' <summary>
        ''' Stored as given, with no range check.
        ''' </summary>
        Public Property Index() As Integer
            Get
                Return _Index
            End Get
            Set(ByVal value As Integer)
                _Index = value
            End Set
        End Property
        Public Property FrontRimSize() As Byte
            Get
                Return bFrontRimSize
            End Get
            Set(ByVal value As Byte)
                bFrontRimSize = value
            End Set
        End Property
        Public Property FrontTireWidthSize() As Byte
            Get
                Return bFrontTireWidth
            End Get
            Set(ByVal value As Byte)
                bFrontTireWidth = value
            End Set
        End Property
        ''' <summary>
        ''' The Back properties map onto the rear fields: BackRimSize wraps bRearRimSize and
        ''' BackTireWidthSize wraps sRearTireWidth.
        ''' </summary>
        Public Property BackRimSize() As Byte
            Get
                Return bRearRimSize
            End Get
            Set(ByVal value As Byte)
                bRearRimSize = value
            End Set
        End Property
        ''' <summary>
        ''' The value passes through the String field: Set turns 18 into "18", and Get converts that
        ''' text back to 18 through VB's implicit conversion.
        ''' </summary>
        Public Property BackTireWidthSize() As Byte
            Get
                Return sRearTireWidth
            End Get
            Set(ByVal value As Byte)
                sRearTireWidth = value
            End Set
        End Property
        Public Property PerformanceUnlockAll() As Boolean
            Get
                Return bIsPerformanceUnlockAll
            End Get
            Set(ByVal value As Boolean)
                bIsPerformanceUnlockAll = value
            End Set
        End Property
        Public Property AdvancedPerformance() As Byte
            Get
                Return bAdvancedPerformance
            End Get
            Set(ByVal value As Byte)
                bAdvancedPerformance = value
            End Set
        End Property
        Public Property UnderglowColor() As System.Drawing.Color
            Get
                Return Underglow
            End Get
            Set(ByVal value As System.Drawing.Color)
                Underglow = value
            End Set
        End Property
        ''' <summary>
        ''' Color reads and writes RoofColor, while UnderglowColor wraps Underglow.
        ''' </summary>
        Public Property Color() As System.Drawing.Color
            Get
                Return RoofColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                RoofColor = value
            End Set
        End Property
        ''' <summary>
        ''' Has no setter; it returns whatever was put in the Friend field _FileDataLength,
        ''' which is 0 until then.
        ''' </summary>
        ReadOnly Property FileDataLength() As Integer
            Get
                Return _FileDataLength
            End Get
        End Property
        ReadOnly Property IsVehicleData() As Boolean
            Get
                Return _IsVehicleData
            End Get
        End Property
        ''' <summary>
        ''' Returns the Long _MaxFileDataLength, whereas FileDataLength is an Integer.
        ''' </summary>
        ReadOnly Property MaxFileDataLength() As Long
            Get
                Return _MaxFileDataLength
            End Get
        End Property
        ReadOnly Property ID() As VehicleIDs
            Get
                Return xVehicleID
            End Get
        End Property
        ''' <summary>
        ''' Puts a space before each capital A to Z, then drops the first character. "TheDuke"
        ''' becomes " The Duke" and then "The Duke", and "SaintsNForcer" becomes "Saints N Forcer".
        ''' </summary>
        ReadOnly Property Name() As String
            Get
                Return System.Text.RegularExpressions.Regex.Replace(ID.ToString, "([A-Z])", " $1").Remove(0, 1)
            End Get
        End Property
        ''' <summary>
        ''' For the five IDs listed, returns the member name as written, so APS gives "APS" instead
        ''' of "A P S", F69VTOL gives "F69VTOL" instead of "F69 V T O L", and CargoHeist gives
        ''' "CargoHeist" instead of "Cargo Heist". Every other ID returns Name, so TheDuke gives
        ''' "The Duke" and GO gives "G O".
        ''' </summary>
        ReadOnly Property RealName() As String
            Get
                Select Case ID
                    Case VehicleIDs.CargoHeist
                        Return "CargoHeist"
                    Case VehicleIDs.APS
                        Return "APS"
                    Case VehicleIDs.F69VTOL
                        Return "F69VTOL"
                    Case VehicleIDs.F69VTOL2
                        Return "F69VTOL2"
                    Case VehicleIDs.F69VTOL3
                        Return "F69VTOL3"
                    Case Else
                        Return Name
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Values run from 0 to 103 with no gaps, 104 members in all. Names such as Kenshine and
        ''' Churchchill are used as written and are the text that Name and RealName return.
        ''' </summary>
        Public Enum VehicleIDs As Long
            Kenshine = 0
            Miami = 1
            Commander = 2
            Shark = 3
            Halberd = 4
            EMU = 5
            Attrazione = 6
            Vortex = 7
            Nelson = 8
            Sovereign = 9
            Hammerhead = 10
            GO = 11
            Bootlegger = 12
            Phoenix = 13
            Torch = 14
            Cosmos = 15
            Peacemaker = 16
            TheDuke = 17
            Wakazashi = 18
            Neuron = 19
            Taxi = 20
            Oppressor = 21
            Tornado = 22
            Vulture = 23
            Eagle = 24
            EagleVariant = 25
            Stork = 26
            Westbury = 27
            GiantPlane = 28
            Woodpecker = 29
            APS = 30
            F69VTOL = 31
            F69VTOL2 = 32
            F69VTOL3 = 33
            Condor = 34
            NForcer = 35
            Nordberg = 36
            Kayak = 37
            Lockdown = 38
            Anchor = 39
            Keystine = 40
            Sandstorm = 41
            Kaneda = 42
            Specter = 43
            UltorInterceptor = 44
            Widowmaker = 45
            Justice = 46
            Infuego = 47
            Ambulance = 48
            Bear = 49
            Knoxville = 50
            StatusQuo = 51
            Ball = 52
            Challenger = 53
            Quasar = 54
            Titan = 55
            Scrubber = 56
            SteelportMunicipal = 57
            Mule = 58
            Thorogood = 59
            Compensator = 60
            Criminal = 61
            Temptress = 62
            Blade = 63
            Zimos = 64
            ABDestroyer = 65
            Solar = 66
            Reaper = 67
            Atlantica = 68
            Estrada = 69
            Raycaster = 70
            Churchchill = 71
            Thompson = 72
            Snipes57 = 73
            Alaskan = 74
            Bulldog = 75
            Toad = 76
            Donovan = 77
            Longhauler = 78
            Blaze = 79
            Peterliner = 80
            SideShooter = 81
            Crusader = 82
            SaintsRaider = 83
            CargoHeist = 84
            PonyCar = 85
            BulldogTest = 86
            GenkiManapult = 87
            Flatbed = 88
            Helims05 = 89
            GatMobile = 90
            Hammer = 91
            Car57 = 92
            GiantPlane2 = 93
            Wraith = 94
            Cargo2M9 = 95
            X2Phantom = 96
            CrusaderPrototype = 97
            NForcerTest = 98
            SaintsVTOL = 99
            SaintsNForcer = 100
            SaintsCrusader = 101
            BloodyCannoness = 102
            NyteBlayde = 103
        End Enum
    End Class
End Class
