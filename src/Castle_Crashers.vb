Option Compare Text

Imports System.IO

Public Class Castle_Crashers
    Public FileFromUSB As Boolean
    ''' <summary>
    ''' Left unassigned, this holds Profile, because that is the enum's zero member.
    ''' </summary>
    Private currentEditMode As EditMode
    ''' <summary>
    ''' Integer-backed, so Profile is 0 and Character is 1.
    ''' </summary>
    Private Enum EditMode As Integer
        Profile
        Character
    End Enum
    Friend OpenedFilePath As String
    Friend OpenedFileName As String
    Friend ExtractedFilePath As String
    Friend TempFolderPath As String
    Friend ProfileId As String
    Friend DeviceId As String
    Friend ConsoleId As String
    Friend TitleId As String
    Friend DisplayName As String
    ''' <summary>
    ''' Both Package and DataStream start as Nothing and must be assigned before use.
    ''' </summary>
    Friend Package As PackageX.FileSystems.STFS.STFSContentPackage
    Friend DataStream As Stream
    Friend SaveDataPath As String
    Friend BackupFilePath As String
    ''' <summary>
    ''' Int64 lets the offset go beyond the Int32 range.
    ''' </summary>
    Friend DataOffset As Int64
End Class
