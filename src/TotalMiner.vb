Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Gold editor. The value sits at position 24 of GameGPDFilePath. LoadStuffFromPackage parses it
''' into GoldInput. Save writes GoldInput, or the maximum, back to that path, and for a package
''' source also returns the file to thePackage and rebuilds it.
''' </summary>
Public Class TotalMiner
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True
            ' The whole four-byte value in the returned text is parsed as hexadecimal; "00002710"
            ' shows as 10000.
            GoldInput.Text = Convert.ToInt32(SaveBytes.ReadHex(GameGPDFilePath, 0, 24, 4), 16)
        Else
            ' Only the presence of GameGPDFile decides whether the panel unlocks; the read below
            ' runs either way.
            If Not thePackage.Files(GameGPDFile) Is Nothing Then
                PlayerStatsFileStream = thePackage.Files(GameGPDFile).GetFileStream()
                MainPanel.Enabled = True
            Else
                MsgBox("Your Profile doesn't contain a GameGPD.dat, so there's no Player Stats to edit.", MsgBoxStyle.Critical)
            End If

            GoldInput.Text = Convert.ToInt32(SaveBytes.ReadHex(GameGPDFilePath, 0, 24, 4), 16)
        End If

    End Sub
    Private Sub Save()
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' Maximum gold is &H174876E7, which is 390,624,999. Both this and the typed
                    ' value pass through the String field GameGPDFinalFile as decimal text before
                    ' CInt converts them at the write.
                    If MaxGoldCheckBox.Checked = True Then
                        GameGPDFinalFile = &H174876E7
                    Else
                        GameGPDFinalFile = GoldInput.Value
                    End If
                    Dim file As String() = {GameGPDFilePath}
                    ' The chosen value is written at position 24 with widths 4, 4.
                    SaveBytes.WriteNumber(GameGPDFilePath, 0, 24, CInt(GameGPDFinalFile), 4, 4, file)
                    MsgBox("Done, all the files in the USB Device was modified")
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' The entry is fetched first so that its Block is at hand for AddFile after
                    ' the write.
                    Dim PlayerX As FileIO.FileEntry = thePackage.Files(GameGPDFile)
                    ' The comparison is case-insensitive under Option Compare Text; for any other
                    ' name, or a package without the entry, Yes does nothing and shows no message.
                    If GameGPDFile = "GameGPD.dat" AndAlso Not PlayerX Is Nothing Then
                        If MaxGoldCheckBox.Checked = True Then
                            GameGPDFinalFile = &H174876E7
                        Else
                            GameGPDFinalFile = GoldInput.Value
                        End If
                        Dim file As String() = {GameGPDFilePath}
                        SaveBytes.WriteNumber(GameGPDFilePath, 0, 24, CInt(GameGPDFinalFile), 4, 4, file)
                        ' The edited file replaces the entry at its old block, and the package is
                        ' then rebuilt.
                        thePackage.AddFile(GameGPDFilePath, PlayerX.Block)
                        thePackage.RebuildPackage()
                        MsgBox("Done, all the files in the STFS Package was modified")
                    End If
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Asks for the save: a package (told by its magic) is opened into
    ''' thePackage and its GameGPD.dat taken out to GameGPDFilePath, an empty file where it has none; a
    ''' plain file is read where it is.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
            If FileFromUSB Then
                GameGPDFilePath = OpenFileDialog1.FileName
            Else
                thePackage = New STFSContentPackage(OpenFileDialog1.FileName)
                GameGPDFile = "GameGPD.dat"
                GameGPDFilePath = Path.Combine(Path.GetTempPath, GameGPDFile)
                File.WriteAllBytes(GameGPDFilePath, If(thePackage.Files(GameGPDFile) Is Nothing, New Byte() {}, thePackage.ExtractFile(GameGPDFile)))
            End If
            LoadStuffFromPackage()
        End If
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
