Imports Xbox_360_Tools_Infinity
Namespace Global.PackageX.Profile

    ''' <summary>
    ''' Declares the profile setting kinds, the sync, unlock and voice choices, a string entry with
    ''' an edit flag, and an offset-and-length span tied to its GPD.
    ''' </summary>
    Public Enum SettingType As Byte
        Context = 0
        UInt32 = 1
        Int64 = 2
        [Double] = 3
        Unicode = 4
        Float = 5
        Binary = 6
        DateTime = 7
        ''' <summary>
        ''' Null takes the top Byte value, set apart from the consecutive kinds 0 to 7.
        ''' </summary>
        Null = 255
    End Enum

    Public NotInheritable Class StringEntry
        Inherits XDBFEntry

        Public Data As String
        ''' <summary>
        ''' Friend, so only code in this assembly can set the edit flag; it starts False.
        ''' </summary>
        Friend Changed As Boolean
    End Class

    Public Enum SyncType As Byte
        None = 0
        Server = 1
        Locale = 2
    End Enum

    Friend Class GPDEntryLocation
        Friend Offset As Integer
        Friend Length As Integer
        Friend Owner As GPD
    End Class

    Public Enum UnlockProcess As Integer
        Online = 0
        Offline = 1
    End Enum

    Public Enum VoiceOptions As UInteger
        OnlyHeadset = 0UI
        OnlySpeaker = 1UI
        Both = 2UI
    End Enum

End Namespace
