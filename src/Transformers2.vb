Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Editor for four point totals stored at positions 8, 12, 16 and 20 of one save file, feeding
''' AutoBotsEnergonPointsInput, AutoBotsCampaignPointsInput, DeceopticonsEnergonPointsInput and
''' DeceopticonsCampaignPointsInput in that order. LoadStuffFromPackage parses the totals into these
''' inputs. Save picks typed or capped values, writes all four and, for a package source, returns
''' the file to thePackage and rebuilds it.
''' </summary>
Public Class Transformers2
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True
            ' The whole four-byte value in the returned text is parsed as hexadecimal; "00000064"
            ' shows as 100.
            AutoBotsEnergonPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 8, 4), 16)
            AutoBotsCampaignPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 12, 4), 16)
            DeceopticonsEnergonPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 16, 4), 16)
            DeceopticonsCampaignPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 20, 4), 16)
        Else
            ' The entry is looked up by PlayerStatsFile, and its stream is kept only when the
            ' entry exists.
            If Not thePackage.Files(PlayerStatsFile) Is Nothing Then
                PlayerStatsFileStream = thePackage.Files(PlayerStatsFile).GetFileStream()
                MainPanel.Enabled = True
            Else
                ' The panel unlocks even when the entry is missing, so the inputs stay editable
                ' after the message below.
                MainPanel.Enabled = True
                MsgBox("Your Profile doesn't contain a Save Game File, so there's no stats to modify.", MsgBoxStyle.Critical)
            End If
            ' These reads use PlayerStatsFilePath and run whether or not the entry was found.
            AutoBotsEnergonPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 8, 4), 16)
            AutoBotsCampaignPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 12, 4), 16)
            DeceopticonsEnergonPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 16, 4), 16)
            DeceopticonsCampaignPointsInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 20, 4), 16)
        End If
    End Sub
    Private Sub Save()
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' Four Integer locals hold the chosen values, each one set from its Max
                    ' checkbox or from its input's Value.
                    Dim AutoBotsEnergonPoints As Integer
                    Dim AutoBotsCampaignPoints As Integer
                    Dim DecepticonsEnergonPoints As Integer
                    Dim DecepticonsCampaignPoints As Integer
                    If MaxAutoBotsPointsCheckBox.Checked = True Then
                        ' Each field has its own cap: &H746784 (7,628,676) here, then &H340553
                        ' (3,409,235), &H747685 (7,632,517) and &H583200 (5,779,968) for the other
                        ' three.
                        AutoBotsEnergonPoints = &H746784
                    Else
                        AutoBotsEnergonPoints = AutoBotsEnergonPointsInput.Value
                    End If
                    If MaxAutoBotsCampaignPointsCheckBox.Checked = True Then
                        AutoBotsCampaignPoints = &H340553
                    Else
                        AutoBotsCampaignPoints = AutoBotsCampaignPointsInput.Value
                    End If
                    If MaxDeceopticonsEnergonPointsCheckBox.Checked = True Then
                        DecepticonsEnergonPoints = &H747685
                    Else
                        DecepticonsEnergonPoints = DeceopticonsEnergonPointsInput.Value
                    End If
                    If MaxDeceopticonsCampaignPointsCheckBox.Checked = True Then
                        DecepticonsCampaignPoints = &H583200
                    Else
                        DecepticonsCampaignPoints = DeceopticonsCampaignPointsInput.Value
                    End If

                    Dim file As String() = {PlayerStatsFilePath}
                    ' The writes follow position order 8, 12, 16, 20, each with widths 4, 4.
                    SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 8, AutoBotsEnergonPoints, 4, 4, file)
                    SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 12, AutoBotsCampaignPoints, 4, 4, file)
                    SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 16, DecepticonsEnergonPoints, 4, 4, file)
                    SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 20, DecepticonsCampaignPoints, 4, 4, file)
                    MsgBox("Done, all the files in the USB Device was modified")
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' The same four locals and caps are used as in the USB branch; they are set
                    ' only after the name check below passes.
                    Dim AutoBotsEnergonPoints As Integer
                    Dim AutoBotsCampaignPoints As Integer
                    Dim DecepticonsEnergonPoints As Integer
                    Dim DecepticonsCampaignPoints As Integer
                    ' The entry is fetched before the writes so that its Block can be reused by
                    ' AddFile.
                    Dim PlayerX As FileIO.FileEntry = thePackage.Files(PlayerStatsFile)
                    ' The comparison is case-insensitive under Option Compare Text; for any other
                    ' save name, or a package without the save, Yes does nothing and shows no message.
                    If PlayerStatsFile = "Transformers 2 - Saved Game" AndAlso Not PlayerX Is Nothing Then
                        If MaxAutoBotsPointsCheckBox.Checked = True Then
                            AutoBotsEnergonPoints = &H746784
                        Else
                            AutoBotsEnergonPoints = AutoBotsEnergonPointsInput.Value
                        End If
                        If MaxAutoBotsCampaignPointsCheckBox.Checked = True Then
                            AutoBotsCampaignPoints = &H340553
                        Else
                            AutoBotsCampaignPoints = AutoBotsCampaignPointsInput.Value
                        End If
                        If MaxDeceopticonsEnergonPointsCheckBox.Checked = True Then
                            DecepticonsEnergonPoints = &H747685
                        Else
                            DecepticonsEnergonPoints = DeceopticonsEnergonPointsInput.Value
                        End If
                        If MaxDeceopticonsCampaignPointsCheckBox.Checked = True Then
                            DecepticonsCampaignPoints = &H583200
                        Else
                            DecepticonsCampaignPoints = DeceopticonsCampaignPointsInput.Value
                        End If

                        Dim file As String() = {PlayerStatsFilePath}
                        SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 8, AutoBotsEnergonPoints, 4, 4, file)
                        SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 12, AutoBotsCampaignPoints, 4, 4, file)
                        SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 16, DecepticonsEnergonPoints, 4, 4, file)
                        SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 20, DecepticonsCampaignPoints, 4, 4, file)
                        ' The file goes back at the old entry's block, and the package is then
                        ' rebuilt once.
                        thePackage.AddFile(PlayerStatsFilePath, PlayerX.Block)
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
    ''' A package (told by its magic) opens into thePackage, and its save game is taken out to the
    ''' temp folder, an empty file where it has none; a plain file is read where it is.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
            If FileFromUSB Then
                PlayerStatsFilePath = OpenFileDialog1.FileName
            Else
                thePackage = New STFSContentPackage(OpenFileDialog1.FileName)
                PlayerStatsFile = "Transformers 2 - Saved Game"
                PlayerStatsFilePath = Path.Combine(Path.GetTempPath(), PlayerStatsFile)
                File.WriteAllBytes(PlayerStatsFilePath, If(thePackage.Files(PlayerStatsFile) Is Nothing, New Byte() {}, thePackage.ExtractFile(PlayerStatsFile)))
            End If
            LoadStuffFromPackage()
        End If
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
