Option Compare Text
Imports System
Imports System.IO
Imports PackageX.FileSystems.STFS

''' <summary>
''' Editor form that opens a save package, extracts it to a temp folder, backs it up and shows
''' values read from an account file.
''' </summary>
Public Class PacmanCE
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Chooses the reader in Open_Click: True opens PlayerPath through CloseIO.STFSCLOSEIO, False
    ''' through FileIO.FileIO.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend PlayerPath As String
    Friend AppPath As String
    Friend Player As STFSPackage

    Private Structure el
        Friend extra1 As Integer
        Friend extra2 As Integer
        Friend extra3 As Integer
        Friend highscore As Integer
        Friend Championship As Integer
        Friend challange1 As Integer
        Friend challange2 As Integer
    End Structure

    ''' <summary>
    ''' Passes PlayerPath and this form to the explorer, so it browses whatever path is set, whether
    ''' or not Open has run.
    ''' </summary>
    Private Sub PackageExplorerButton_Click(sender As System.Object, e As System.EventArgs) Handles PackageExplorerButton.Click 'Opens the Package explorer
        Dim expl As New PackageExplorer(PlayerPath, Me)
        expl.Show()
    End Sub


    Private Sub Open_Click(sender As Object, e As EventArgs) Handles Open.Click 'opens the file
        Dim AccountStream As FileStream = Nothing
        Try
            If FileFromUSB = True Then 'Checks if the file is from USB
                Player = New STFSPackage(New CloseIO.STFSCLOSEIO(PlayerPath))
                Player.ExtractAll(My.Settings.dir & "\Data\TempFolder\game")
                If Not Directory.Exists(My.Settings.dir & "backups") Then
                    Directory.CreateDirectory(My.Settings.dir & "backups")
                End If
                Dim bkup As String = My.Settings.dir & "backups\game (backup)"
                ' The overwrite flag is True, so each open replaces the one backup file and the
                ' earlier backup is lost.
                File.Copy(PlayerPath, bkup, True)
                ' Later opens in this form therefore take the FileIO branch.
                FileFromUSB = False
            Else
                Player = New STFSPackage(New FileIO.FileIO(PlayerPath))
                Player.ExtractAll(My.Settings.dir & "\Data\TempFolder\game")
                If Not Directory.Exists(My.Settings.dir & "backups") Then
                    Directory.CreateDirectory(My.Settings.dir & "backups")
                End If
                Dim bkup As String = My.Settings.dir & "backups\game (backup)"
                File.Copy(PlayerPath, bkup, True)
            End If


            ' If the folder holds no files, extms(0) throws and the Catch below reports it;
            ' otherwise only the first file returned is read.
            Dim extms As String() = Directory.GetFiles(My.Settings.dir & "Data\TempFolder\game\Accounts")
            AccountStream = New FileStream(extms(0), FileMode.Open)
            Dim check As Boolean = False
            Dim read As Integer = 0
            ' Scans forward from 0x89 for the first byte equal to 128, then skips 0x77 bytes past
            ' it: a marker at 0x90 leaves the stream at 0x91, so the values start at 0x108.
            AccountStream.Seek(&H89, SeekOrigin.Begin)
            While check = False
                read = AccountStream.ReadByte
                ' Reaching the end with no marker closes the stream and throws, so the Catch shows
                ' the message and clears the temp folder.
                If read = -1 Then
                    AccountStream.Close()
                    Throw New EndOfStreamException()
                End If
                If read = 128 Then
                    AccountStream.Seek(&H77, SeekOrigin.Current)
                    check = True
                End If
            End While
            Dim Pacman1, Pacman2, Pacman3, Pacman4, Pacman5, Pacman6, Pacman7 As Integer
            ' Seven consecutive 4-byte values, 0x108 to 0x124 in the example above, each passed
            ' through Reversebytes before being stored as an Integer.
            Pacman1 = Reversebytes(ByteOrder.ReadUInt32(AccountStream))
            Pacman2 = Reversebytes(ByteOrder.ReadUInt32(AccountStream))
            Pacman3 = Reversebytes(ByteOrder.ReadUInt32(AccountStream))
            Pacman4 = Reversebytes(ByteOrder.ReadUInt32(AccountStream))
            Pacman5 = Reversebytes(ByteOrder.ReadUInt32(AccountStream))
            Pacman6 = Reversebytes(ByteOrder.ReadUInt32(AccountStream))
            Pacman7 = Reversebytes(ByteOrder.ReadUInt32(AccountStream))
            AccountStream.Close()

            Extra1Input.Value = Pacman1
            Extra2Input.Value = Pacman2
            Extra3Input.Value = Pacman3
            ChampionshipInput.Value = Pacman4
            Challange1Input.Value = Pacman5
            Challange2Input.Value = Pacman6

        Catch ex As Exception
            ' Any failure in extraction, backup or reading lands here; the Accounts file is closed,
            ' and the recursive delete removes the whole extracted package along with TempFolder.
            AccountStream?.Close()
            MsgBox(ex.Message, MsgBoxStyle.ApplicationModal)
            If Directory.Exists(My.Settings.dir & "Data\TempFolder") Then
                Directory.Delete(My.Settings.dir & "Data\TempFolder\", True)
            End If
            Exit Sub
        End Try
    End Sub
End Class
