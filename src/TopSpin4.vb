Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Editor for level, XP and all-star votes. Level lives at position 8 of MainFilePath, and XP and
''' votes at positions 76 and 72 of XPFilePath. LoadStuffFromPackage parses them into the inputs.
''' Save picks typed or maximum values, writes both files and, for a package source, returns both
''' files to thePackage and rebuilds it. The same Friend string fields carry file names, paths and
''' chosen values, so what they hold changes meaning during Save.
''' </summary>
Public Class TopSpin4
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True

            ' The whole four-byte value in the returned text is parsed as hexadecimal; "00000FA0"
            ' shows as 4000, which is the level maximum used in Save.
            LevelInput.Text = Convert.ToInt32(SaveBytes.ReadHex(MainFilePath, 0, 8, 4), 16)
            XPInput.Text = Convert.ToInt32(SaveBytes.ReadHex(XPFilePath, 0, 76, 4), 16)
            AllStarVotesInput.Text = Convert.ToInt32(SaveBytes.ReadHex(XPFilePath, 0, 72, 4), 16)
        Else
            ' Only MainFile is checked for presence; the reads below run either way.
            If Not thePackage.Files(MainFile) Is Nothing Then
                PlayerStatsFileStream = thePackage.Files(MainFile).GetFileStream()
                MainPanel.Enabled = True
            Else

                MsgBox("Your Profile doesn't contain a .dat, so there's no Player Stats to edit.", MsgBoxStyle.Critical)
            End If

            LevelInput.Text = Convert.ToInt32(SaveBytes.ReadHex(MainFilePath, 0, 8, 4), 16)
            XPInput.Text = Convert.ToInt32(SaveBytes.ReadHex(XPFilePath, 0, 76, 4), 16)
            AllStarVotesInput.Text = Convert.ToInt32(SaveBytes.ReadHex(XPFilePath, 0, 72, 4), 16)
        End If
    End Sub
    Private Sub Save()
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' LevelFile is a String field, so the chosen number is stored as its decimal
                    ' text and turned back into a number with CInt at the write.
                    If MaxLevelCheckBox.Checked = True Then
                        LevelFile = &HFA0
                    Else
                        LevelFile = LevelInput.Value
                    End If

                    If MaxXPCheckBox.Checked = True Then
                        ' The XP maximum is &H989680, which is 10,000,000.
                        XPFile = &H989680
                    Else
                        XPFile = XPInput.Value
                    End If

                    If MaxAllStarVotesCheckBox.Checked = True Then
                        ' The votes maximum, &H32 (50), is put into the control itself, so the
                        ' single read of AllStarVotesInput.Text below covers both the ticked and
                        ' the typed case.
                        AllStarVotesInput.Value = &H32
                    Else
                        AllStarVotesInput.Text = CInt(AllStarVotesInput.Text)
                    End If

                    ' AllStarVotes and XP are taken as Integers from the
                    ' fields set above.
                    Dim AllStarVotes As Integer = CInt(AllStarVotesInput.Text)
                    Dim XP As Integer = CInt(XPFile)

                    Dim file As String() = {MainFilePath}
                    Dim file1 As String() = {XPFilePath}

                    SaveBytes.WriteNumber(MainFilePath, 0, 8, CInt(LevelFile), 4, 4, file)
                    SaveBytes.WriteNumber(XPFilePath, 0, 76, XP, 4, 4, file1)
                    SaveBytes.WriteNumber(XPFilePath, 0, 72, AllStarVotes, 4, 4, file1)

                    MsgBox("Done, all the files in the USB Device was modified")
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    Dim PlayerX As FileIO.FileEntry = thePackage.Files(MainFile)
                    ' The XP entry is looked up by the name of XPFilePath, as the lines below
                    ' overwrite XPFile, which held that name, with the XP number.
                    Dim PlayerX2 As FileIO.FileEntry = thePackage.Files(Path.GetFileName(XPFilePath))
                    ' The comparison is case-insensitive under Option Compare Text; for any other
                    ' MainFile, or a package without either entry, Yes does nothing and shows no
                    ' message.
                    If (MainFile = "GameGPD.dat" OrElse MainFile = "XPEarned.dat") AndAlso Not PlayerX Is Nothing AndAlso Not PlayerX2 Is Nothing Then
                        ' Value selection, maximums and positions are the same as in the USB
                        ' branch above.
                        If MaxLevelCheckBox.Checked = True Then
                            LevelFile = &HFA0
                        Else
                            LevelFile = LevelInput.Value
                        End If
                        If MaxXPCheckBox.Checked = True Then
                            XPFile = &H989680

                        Else
                            XPFile = XPInput.Value
                        End If

                        If MaxAllStarVotesCheckBox.Checked = True Then
                            AllStarVotesInput.Value = &H32
                        Else
                            AllStarVotesInput.Text = CInt(AllStarVotesInput.Text)
                        End If

                        Dim AllStarVotes As Integer = CInt(AllStarVotesInput.Text)
                        Dim XP As Integer = CInt(XPFile)


                        Dim file As String() = {MainFilePath}
                        Dim file1 As String() = {XPFilePath}

                        SaveBytes.WriteNumber(MainFilePath, 0, 8, CInt(LevelFile), 4, 4, file)
                        SaveBytes.WriteNumber(XPFilePath, 0, 76, XP, 4, 4, file1)
                        SaveBytes.WriteNumber(XPFilePath, 0, 72, AllStarVotes, 4, 4, file1)


                        ' Both files go back at their old entries' blocks, and a single rebuild
                        ' follows.
                        thePackage.AddFile(MainFilePath, PlayerX.Block)
                        thePackage.AddFile(XPFilePath, PlayerX2.Block)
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
    ''' A package (told by its magic) opens into thePackage, and its XPEarned.dat and the file the
    ''' person names for the XP are taken out to the temp folder, an empty file for each it lacks; a
    ''' plain file is the main file, and the person then chooses the XP file, or cancels the Open.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
            If FileFromUSB Then
                MainFilePath = OpenFileDialog1.FileName
                If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
                XPFilePath = OpenFileDialog1.FileName
            Else
                thePackage = New STFSContentPackage(OpenFileDialog1.FileName)
                MainFile = "XPEarned.dat"
                XPFile = InputBox("Name of the XP file in the package:")
                MainFilePath = Path.Combine(Path.GetTempPath(), MainFile)
                XPFilePath = Path.Combine(Path.GetTempPath(), XPFile)
                File.WriteAllBytes(MainFilePath, If(thePackage.Files(MainFile) Is Nothing, New Byte() {}, thePackage.ExtractFile(MainFile)))
                File.WriteAllBytes(XPFilePath, If(thePackage.Files(XPFile) Is Nothing, New Byte() {}, thePackage.ExtractFile(XPFile)))
            End If
            LoadStuffFromPackage()
        End If
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
