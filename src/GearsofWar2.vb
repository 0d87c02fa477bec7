Option Compare Text

Imports System.Windows.Forms
Imports System.IO
Imports PackageX.PackageXX
Imports PackageX.FileSystems.STFS
Imports PackageX.FileSystems.FATX
Imports System.Collections.Generic
Imports System.Text
Imports System.Security.Cryptography

Public Class GearsofWar2
    Public Class GOW2SaveData
        Public FilePath As String
        Public SaveData As Byte()
        Public Checkpoints As List(Of Checkpoint)
        ''' <summary>
        ''' Default indexed property that compares against SaveData. It first re-serializes every
        ''' checkpoint into a fresh memory stream. If the argument equals FilePath, it instead
        ''' compares the file's current bytes on disk with SaveData. Otherwise it compares the
        ''' serialized buffer with SaveData. Under Option Compare Text, the path test is
        ''' case-insensitive, and both byte comparisons are done as BitConverter hex strings.
        ''' Reading the property also overwrites each player's PlayerBlockLength.
        ''' </summary>
        Default Public ReadOnly Property SameSave(ByVal xFilePath As String) As Boolean
            Get
                Dim oWriter As New PackageX.PackageXX.WriterX(New IO.MemoryStream)
                ' Checkpoints must not be Nothing here. Each checkpoint is written in its file's
                ' order: FirstPartOfFile, the players, then EndOfFile.
                For Each oCheckpoint As Checkpoint In Checkpoints
                    oWriter.WriteBytes(oCheckpoint.FirstPartOfFile)
                    ' BitConverter gives host-order bytes, which are reversed before writing. For
                    ' example, three players gives 03 00 00 00, reversed to 00 00 00 03. Every
                    ' numeric field below is written the same way.
                    oWriter.WriteInt32(BitConverter.GetBytes(oCheckpoint.Players.Count).Reverse.ToArray)

                    For Each Player As Player In oCheckpoint.Players
                        With Player.Part
                            ' The enum converts to a 4-byte integer, so Player writes 00 00 00 00
                            ' and AI writes 00 00 00 01.
                            oWriter.WriteInt32(BitConverter.GetBytes(.AIorPlayer).Reverse.ToArray)
                            oWriter.WriteInt32(BitConverter.GetBytes(.HeaderOneData.Length).Reverse.ToArray)
                            oWriter.WriteBytes(.HeaderOneData)
                            oWriter.WriteInt32(BitConverter.GetBytes(.HeaderTwoData.Length).Reverse.ToArray)
                            oWriter.WriteBytes(.HeaderTwoData)
                            ' This length comes from the stored offsets, not from
                            ' PlayerBlockData.Length. For example, start 100 and end 164 give 64.
                            ' Because the value is a Long, GetBytes produces 8 bytes here, unlike
                            ' the 4-byte Integer lengths around it.
                            .PlayerBlockLength = .PlayerBlockEnd - .PlayerBlockStart
                            oWriter.WriteInt32(BitConverter.GetBytes(.PlayerBlockLength).Reverse.ToArray)
                            oWriter.WriteBytes(.PlayerBlockData)
                            oWriter.WriteInt32(BitConverter.GetBytes(.PlayerStartData.Length).Reverse.ToArray)
                            oWriter.WriteBytes(.PlayerStartData)
                        End With
                        oWriter.WriteBytes(Player.BetweenNameAndLocation)
                        ' X, Y and Z are Singles, each written as 4 reversed bytes between the two
                        ' verbatim byte runs.
                        oWriter.WriteBytes(BitConverter.GetBytes(Player.X).Reverse.ToArray)
                        oWriter.WriteBytes(BitConverter.GetBytes(Player.Y).Reverse.ToArray)
                        oWriter.WriteBytes(BitConverter.GetBytes(Player.Z).Reverse.ToArray)
                        oWriter.WriteBytes(Player.BetweenLocationAndGuns)
                        ' Empty slots write nothing, so only the guns that are present appear, in
                        ' slot order 1 to 4.
                        If Not Player.Gun1 Is Nothing Then
                            With Player.Gun1
                                ' The name prefix counts two bytes per character. For example, a
                                ' 6-character name gives a prefix of 12, and 12 is also the length
                                ' passed to WriteString.
                                oWriter.WriteInt32(BitConverter.GetBytes(.GunName.Length * 2).Reverse.ToArray)
                                oWriter.WriteString(.GunName, .GunName.Length * 2)
                                oWriter.WriteInt32(BitConverter.GetBytes(.Ammo).Reverse.ToArray)
                                oWriter.WriteBytes(.BetweenAmmoAndIsSelected)
                                oWriter.WriteBoolean(.IsSelected)
                            End With
                        End If
                        If Not Player.Gun2 Is Nothing Then
                            With Player.Gun2
                                oWriter.WriteInt32(BitConverter.GetBytes(.GunName.Length * 2).Reverse.ToArray)
                                oWriter.WriteString(.GunName, .GunName.Length * 2)
                                oWriter.WriteInt32(BitConverter.GetBytes(.Ammo).Reverse.ToArray)
                                oWriter.WriteBytes(.BetweenAmmoAndIsSelected)
                                oWriter.WriteBoolean(.IsSelected)
                            End With
                        End If
                        If Not Player.Gun3 Is Nothing Then
                            With Player.Gun3
                                oWriter.WriteInt32(BitConverter.GetBytes(.GunName.Length * 2).Reverse.ToArray)
                                oWriter.WriteString(.GunName, .GunName.Length * 2)
                                oWriter.WriteInt32(BitConverter.GetBytes(.Ammo).Reverse.ToArray)
                                oWriter.WriteBytes(.BetweenAmmoAndIsSelected)
                                oWriter.WriteBoolean(.IsSelected)
                            End With
                        End If
                        If Not Player.Gun4 Is Nothing Then
                            With Player.Gun4
                                oWriter.WriteInt32(BitConverter.GetBytes(.GunName.Length * 2).Reverse.ToArray)
                                oWriter.WriteString(.GunName, .GunName.Length * 2)
                                oWriter.WriteInt32(BitConverter.GetBytes(.Ammo).Reverse.ToArray)
                                oWriter.WriteBytes(.BetweenAmmoAndIsSelected)
                                oWriter.WriteBoolean(.IsSelected)
                            End With
                        End If
                        oWriter.WriteBytes(Player.EndOfPlayerBlock)
                    Next
                    oWriter.WriteBytes(oCheckpoint.EndOfFile)
                Next

                If Me.FilePath = xFilePath Then
                    ' ReDim Preserve resizes the read bytes to SaveData's length. A longer file is
                    ' cut off and a shorter one is zero-padded, so only the first SaveData.Length
                    ' bytes are compared.
                    Dim oReadBytes As Byte() = Process.File_ReadUInt8Array(xFilePath)
                    ReDim Preserve oReadBytes(SaveData.Length - 1)
                    MessageBox.Show(oReadBytes.Length)
                    MessageBox.Show(SaveData.Length)
                    Return (BitConverter.ToString(oReadBytes) = BitConverter.ToString(SaveData))
                End If
                Return (BitConverter.ToString(oWriter.BaseStream.ToArray) = BitConverter.ToString(SaveData))
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Raw bytes around a checkpoint's player list, kept verbatim so the checkpoint can be
    ''' rewritten unchanged.
    ''' </summary>
    Public Class Checkpoint
        Public FirstPartOfFile As Byte()
        Public EndOfFile As Byte()
        Public Players As List(Of Player)
    End Class
    ''' <summary>
    ''' Written as the 4-byte type field at the start of each player record.
    ''' </summary>
    Public Enum PlayerType
        Player = 0
        AI = 1
    End Enum
    ''' <summary>
    ''' Header data lengths become their own prefixes. Only PlayerBlockStart and PlayerBlockEnd feed
    ''' the block length, and the other Start and Length fields are not read by the serializer
    ''' above.
    ''' </summary>
    Public Class Parts
        Public AIorPlayer As PlayerType
        Public HeaderOneStart, HeaderOneLength As Long
        Public HeaderOneData As Byte()
        Public HeaderTwoStart, HeaderTwoLength As Long
        Public HeaderTwoData As Byte()
        Public PlayerBlockStart, PlayerBlockEnd, PlayerBlockLength As Long
        Public PlayerBlockData As Byte()
        Public PlayerStartStart, PlayerStartLength As Long
        Public PlayerStartData As Byte()
    End Class
    ''' <summary>
    ''' Byte arrays hold the unparsed stretches between the editable fields. A record is written as
    ''' Part, BetweenNameAndLocation, X/Y/Z, BetweenLocationAndGuns, guns, then EndOfPlayerBlock.
    ''' </summary>
    Public Class Player
        Public PlayerPartHeaderBlock As Byte()
        Public BetweenNameAndLocation As Byte()
        Public BetweenLocationAndGuns As Byte()
        Public EndOfPlayerBlock As Byte()
        Public Part As Parts
        Public Gun1, Gun2, Gun3, Gun4 As PlayerGun
        Public PlayerName As String
        Public NumberOfGuns As Integer
        Public X, Y, Z As Single
    End Class
    ''' <summary>
    ''' Serialized as name length, name, ammo, BetweenAmmoAndIsSelected bytes, then the selected
    ''' flag.
    ''' </summary>
    Public Class PlayerGun
        Public Null As Boolean
        Public GunName As String
        Public Ammo As Integer
        Public BetweenAmmoAndIsSelected As Byte()
        Public IsSelected As Boolean
    End Class
    Public FileFromUSB As Boolean
    Friend SaveGame As GOW2SaveData
    Friend MySTFSPackageWriterX As WriterX
    Friend MySTFSPackageReaderX As ReaderX
    Friend MySaveStream As Stream
    Friend FilePath As String
    Friend FileData As String
    Friend ConsoleID As Byte()
    Friend XboxPackage As STFSContentPackage
    Friend CurrentPlayer As Player
    Friend CurrentCheckpoint As Checkpoint
    Friend Checkpoints As List(Of Checkpoint)
    ''' <summary>
    ''' Same values as PlayerType: 0 for a player and 1 for AI.
    ''' </summary>
    Private Enum AiOrPlayerOrSomeBullshit
        Player = 0
        AI = 1
    End Enum
    Friend MainDirectory As String
    Friend ContentFolder As String
    Friend FileLoaded As Boolean
End Class
