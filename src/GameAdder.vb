Option Compare Text

Imports System.IO
Imports PackageX.PackageXX
Imports PackageX.FileSystems.STFS
Imports PackageX.FileSystems.FATX
''' <summary>
''' Holds the key, IV and header data, with separate encrypted and decrypted sizes, plus the streams
''' and reader and writer used over the profile data. ProfileItem entries are collected in Items.
''' </summary>
Public Class ForzaMotorsport4Profile
    Friend KeyData As Byte()
    Friend IVData As Byte()
    Friend Const MagicValue As UInt32 = &H636D7373UI
    Friend ProfileIDData, HashData, AesIVData, HeaderData As Byte()
    Friend FileSizeValue, EncryptedSize, DecryptedSize As UInt32
    Friend InnerStream, DecryptedDataStream As Stream
    Friend Reader As BinaryReader
    Friend Writer As BinaryWriter
    Friend Items As List(Of ProfileItem)
End Class
Public Class GameAdder
    ''' <summary>
    ''' Explicit values 0 to 4 let each search mode be stored or compared as an integer.
    ''' </summary>
    Public Enum SearchType
        TitleName = 0
        TitleID = 1
        GamerScore = 2
        AchievementCount = 3
        Rating = 4
    End Enum
    Public AllGPDData As List(Of GPDData)
    ''' <summary>
    ''' IsLoading and CancelRequested are plain flags, so any cancellation is seen only where the
    ''' code checks CancelRequested.
    ''' </summary>
    Friend IsLoading As Boolean
    Friend CancelRequested As Boolean
    Friend ListLoaded As Boolean
    Friend PackageExplorerForm As PackageExplorer
End Class
