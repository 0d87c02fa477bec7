Imports Xbox_360_Tools_Infinity
Namespace Global.PackageX.STFS

    ''' <summary>
    ''' Declares the value sets and small holders used for STFS packages: appearance choices, item
    ''' and package kinds, magic values, block and hash states, transfer locks and user text. The
    ''' Friend enums stay inside the assembly, while FileEntry and UserInfo carry per-item and
    ''' per-user data as plain fields.
    ''' </summary>
    Public Enum DashStyle As Byte
        [Default] = 0
        Dark = 1
        Light = 2
    End Enum

    Public NotInheritable Class FileEntry
        Inherits ItemEntry

        ''' <summary>
        ''' Blocks is an array field of DataBlock and stays Nothing until code in the assembly assigns it.
        ''' </summary>
        Friend Blocks As DataBlock()
        ''' <summary>
        ''' Reader holds an Xbox360IO reference for this entry and is Nothing until set.
        ''' </summary>
        Friend Reader As PackageX.IO.Xbox360IO
    End Class

    Public Enum ItemType As Byte
        Data = 0
        TableTree0 = 1
        TableTree1 = 2
        Master = 3
        Header = 4
        Signature = 5
        Certificate = 6
    End Enum

    Public Enum Languages As Byte
        English = 0
        Japanese = 1
        German = 2
        French = 3
        Spanish = 4
        Italian = 5
        Korean = 6
        Chinese = 7
        Portuguese = 8
    End Enum

    ''' <summary>
    ''' Backed by UInteger, so any 32-bit unsigned value can be cast to it; a value matching none of
    ''' the members keeps its number but has no name.
    ''' </summary>
    Public Enum PackageMagic As UInteger
        CON = 1129270816UI
        LIVE = 1279874629UI
        PIRS = 1346982483UI
        Unknown = 268435455UI
    End Enum

    ''' <summary>
    ''' The values are not consecutive, so compare against the members rather than treating the
    ''' number as an index or a count.
    ''' </summary>
    Public Enum PackageType As UInteger
        None = 0UI
        SavedGame = 1UI
        MarketPlace = 2UI
        Publisher = 3UI
        IPTV_DVR = 4093UI
        Xbox360Title = 4096UI
        IPTV_PauseBuffer = 8192UI
        XNACommunity = 12288UI
        HDDInstalledGame = 16384UI
        OriginalXboxGame = 20480UI
        SocialTitle = 24576UI
        GamesOnDemand = 28672UI
        SystemPacks = 32768UI
        AvatarItem = 36864UI
        Profile = 65536UI
        GamerPicture = 131072UI
        ThematicSkin = 196608UI
        Cache = 262144UI
        StorageDownload = 327680UI
        XboxSavedGame = 393216UI
        XboxDownload = 458752UI
        GameDemo = 524288UI
        Video = 589824UI
        GameTitle = 655360UI
        Installer = 720896UI
        GameTrailer = 786432UI
        Arcade = 851968UI
        XNA = 917504UI
        LicenseStore = 983040UI
        Movie = 1048576UI
        TV = 2097152UI
        MusicVideo = 3145728UI
        GameVideo = 4194304UI
        PodcastVideo = 5242880UI
        ViralVideo = 6291456UI
    End Enum

    Public Enum STFSType As Integer
        Type0 = 0
        Type1 = 1
    End Enum

    Public Enum SphereColor As Byte
        [Default] = 0
        Gray = 1
        Black = 2
        RedPink = 3
        Yellow = 4
        BlueGreen = 5
        BabyBlue = 6
        GrayBlue = 7
        HighlightPink = 8
        Tan = 9
        Brown = 10
        Gold = 11
        Green = 12
        Magenta = 13
        Blue = 14
        Violet = 15
        LightGray = 16
    End Enum

    ''' <summary>
    ''' Here LIVE and PIRS are 0 and 1, unlike the same names in PackageMagic, so the two enums
    ''' cannot be converted into each other by casting.
    ''' </summary>
    Public Enum StrongSigned As Integer
        LIVE = 0
        PIRS = 1
    End Enum

    Friend Enum BlockLevel As Byte
        Level0 = 0
        Level1 = 1
        Level2 = 2
        Level3 = 3
    End Enum

    Public Enum TransferLock As Byte
        NoTransfer = 0
        ProfileAllowOnly = 1
        DeviceAllowOnly = 2
        AllowTransfer = 3
    End Enum

    Friend Enum BlockStatus As Byte
        Unused = 0
        Free = 1
        Used = 2
        Allocated = 3
    End Enum

    ''' <summary>
    ''' All four strings start as Nothing, not empty, until they are assigned.
    ''' </summary>
    Public NotInheritable Class UserInfo
        Public Bio As String
        Public Motto As String
        Public Name As String
        Public Location As String
    End Class

    Friend Enum HashStatus As Byte
        Unused = 0
        Old = 1
        Current = 2
        [New] = 3
    End Enum

End Namespace
