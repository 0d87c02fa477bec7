Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Editor for thirteen golf stats spread over four files: XPFile holds XP, SwingStatsFile three
''' swing values, PuttingStatsFile three putting values and ShotStatsFile six shot values. LoadStuffFromPackage reads
''' each one into its IntegerInput, and Save writes each one back, using a fixed maximum wherever
''' the matching Max checkbox is ticked. FileFromUSB chooses the branch on load and on save, so it
''' must keep the same value between the two calls.
''' </summary>
Public Class TigerWoodsPGATour12
    ''' <summary>
    ''' Both branches read the same positions; only the package branch first checks that XPFile exists
    ''' in thePackage.
    ''' </summary>
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True
            ' The text SaveBytes.ReadHex returns is parsed as hexadecimal, whole for XP and the ShotStatsFile
            ' values, which are four bytes each; "00000063" shows as 99.
            XPInput.Text = Convert.ToInt32(SaveBytes.ReadHex(XPFile, 0, 16, 4), 16)

            ' The SwingStatsFile values sit at positions 5568, 5570 and 5572, two apart, and are read here
            ' from the highest down, each from the last four characters of the text; Save writes
            ' them at the same positions.
            SwingSpeedInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(SwingStatsFile, 0, 5572, 4), 4), 16)
            TempoInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(SwingStatsFile, 0, 5570, 4), 4), 16)
            FeelInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(SwingStatsFile, 0, 5568, 4), 4), 16)


            ' The PuttingStatsFile values sit at positions 0, 2 and 4, again two apart.
            PuttingSwingPlaneInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(PuttingStatsFile, 0, 2, 4), 4), 16)
            ChokeInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(PuttingStatsFile, 0, 0, 4), 4), 16)
            GreenReadingInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(PuttingStatsFile, 0, 4, 4), 4), 16)


            ' The ShotStatsFile values run from position 24 to 44 in steps of four: Balance 24, PowerBoost
            ' 28, SwingPlane 32, Fade 36, Draw 40 and Touch 44.
            BalanceInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 24, 4), 16)
            SwingPlaneInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 32, 4), 16)
            PowerBoostInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 28, 4), 16)
            FadeInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 36, 4), 16)
            DrawInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 40, 4), 16)
            TouchInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 44, 4), 16)
        Else
            ' Only XPFile is checked for presence; the other three files are read below without any check.
            If Not thePackage.Files(XPFile) Is Nothing Then
                PlayerStatsFileStream = thePackage.Files(XPFile).GetFileStream()
                MainPanel.Enabled = True
            Else
                ' After this message the reads below still run against the four file paths.
                MsgBox("Your Profile doesn't contain a XPEARNED.DAT, so there's no Player Stats to edit.", MsgBoxStyle.Critical)
            End If
            ' These are the same thirteen reads as in the USB branch, at identical positions. A
            ' change to one position must be made here, in the USB branch and in both Save
            ' branches.
            XPInput.Text = Convert.ToInt32(SaveBytes.ReadHex(XPFile, 0, 16, 4), 16)

            SwingSpeedInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(SwingStatsFile, 0, 5572, 4), 4), 16)
            TempoInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(SwingStatsFile, 0, 5570, 4), 4), 16)
            FeelInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(SwingStatsFile, 0, 5568, 4), 4), 16)


            PuttingSwingPlaneInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(PuttingStatsFile, 0, 2, 4), 4), 16)
            ChokeInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(PuttingStatsFile, 0, 0, 4), 4), 16)
            GreenReadingInput.Text = Convert.ToInt32(Microsoft.VisualBasic.Right(SaveBytes.ReadHex(PuttingStatsFile, 0, 4, 4), 4), 16)


            BalanceInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 24, 4), 16)
            SwingPlaneInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 32, 4), 16)
            PowerBoostInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 28, 4), 16)
            FadeInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 36, 4), 16)
            DrawInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 40, 4), 16)
            TouchInput.Text = Convert.ToInt32(SaveBytes.ReadHex(ShotStatsFile, 0, 44, 4), 16)
        End If
    End Sub
    ''' <summary>
    ''' After Yes, all thirteen values are written whether or not they changed, so an untouched
    ''' input is written back with whatever it shows. Each file path is wrapped in its own
    ''' one-element array that is passed as the last argument of SaveBytes.WriteNumber.
    ''' </summary>
    Private Sub Save()
        ' No and Cancel in either branch only show a message and write nothing.
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' There are four separate arrays, one per file, and each goes only to the
                    ' writes that target that file.
                    Dim file1 As String() = {XPFile}
                    Dim file2 As String() = {SwingStatsFile}
                    Dim file3 As String() = {PuttingStatsFile}
                    Dim file4 As String() = {ShotStatsFile}
                    ' The XP maximum is &H98967F, which is 9,999,999.
                    If MaxXPCheckBox.Checked = True Then
                        ' The value goes into SaveBytes.WriteNumber with the position and the
                        ' widths 4, 4.
                        SaveBytes.WriteNumber(XPFile, 0, 16, &H98967F, 4, 4, file1)
                    Else
                        SaveBytes.WriteNumber(XPFile, 0, 16, CInt(XPInput.Text), 4, 4, file1)
                    End If

                    ' The three SwingStatsFile stats are capped at &H63, which is 99.
                    If MaxSwingSpeedCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(SwingStatsFile, 0, 5572, &H63, 4, 4, file2)
                    Else
                        SaveBytes.WriteNumber(SwingStatsFile, 0, 5572, CInt(SwingSpeedInput.Text), 4, 4, file2)
                    End If
                    If MaxTempoCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(SwingStatsFile, 0, 5570, &H63, 4, 4, file2)
                    Else
                        SaveBytes.WriteNumber(SwingStatsFile, 0, 5570, CInt(TempoInput.Text), 4, 4, file2)
                    End If
                    If MaxFeelCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(SwingStatsFile, 0, 5568, &H63, 4, 4, file2)
                    Else
                        SaveBytes.WriteNumber(SwingStatsFile, 0, 5568, CInt(FeelInput.Text), 4, 4, file2)
                    End If

                    ' The three PuttingStatsFile stats are capped at &HA, which is 10. They are written from the
                    ' highest position down, as each write zeroes the two bytes before its value.
                    If MaxGreenReadingCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(PuttingStatsFile, 0, 4, &HA, 4, 4, file3)
                    Else
                        SaveBytes.WriteNumber(PuttingStatsFile, 0, 4, CInt(GreenReadingInput.Text), 4, 4, file3)
                    End If
                    If MaxPuttingSwingPlaneCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(PuttingStatsFile, 0, 2, &HA, 4, 4, file3)
                    Else
                        SaveBytes.WriteNumber(PuttingStatsFile, 0, 2, CInt(PuttingSwingPlaneInput.Text), 4, 4, file3)
                    End If
                    If MaxChokeCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(PuttingStatsFile, 0, 0, &HA, 4, 4, file3)
                    Else
                        SaveBytes.WriteNumber(PuttingStatsFile, 0, 0, CInt(ChokeInput.Text), 4, 4, file3)
                    End If

                    ' The six ShotStatsFile stats are capped at &H64, which is 100.
                    If MaxSwingPlaneCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 32, &H64, 4, 4, file4)
                    Else
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 32, CInt(SwingPlaneInput.Text), 4, 4, file4)
                    End If
                    If MaxPowerBoostCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 28, &H64, 4, 4, file4)
                    Else
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 28, CInt(PowerBoostInput.Text), 4, 4, file4)
                    End If
                    If MaxBalanceCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 24, &H64, 4, 4, file4)
                    Else
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 24, CInt(BalanceInput.Text), 4, 4, file4)
                    End If
                    If MaxTouchCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 44, &H64, 4, 4, file4)
                    Else
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 44, CInt(TouchInput.Text), 4, 4, file4)
                    End If
                    If MaxFadeCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 36, &H64, 4, 4, file4)
                    Else
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 36, CInt(FadeInput.Text), 4, 4, file4)
                    End If
                    If MaxDrawCheckBox.Checked = True Then
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 40, &H64, 4, 4, file4)
                    Else
                        SaveBytes.WriteNumber(ShotStatsFile, 0, 40, CInt(DrawInput.Text), 4, 4, file4)
                    End If
                    ' This is reached only after all thirteen writes. If any write throws, the
                    ' message is skipped, and the writes already done stay in the files.
                    MsgBox("Done, all the files in the USB Device was modified")
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' All four entries are fetched before any write, because each entry's Block is
                    ' needed by AddFile at the end.
                    Dim PlayerX1 As FileIO.FileEntry = thePackage.Files(XPFile)
                    Dim PlayerX2 As FileIO.FileEntry = thePackage.Files(SwingStatsFile)
                    Dim PlayerX3 As FileIO.FileEntry = thePackage.Files(PuttingStatsFile)
                    Dim PlayerX4 As FileIO.FileEntry = thePackage.Files(ShotStatsFile)

                    ' The comparison is case-insensitive under Option Compare Text, and only XPFile's
                    ' name is tested. For any other name, or a package without one of the four
                    ' entries, Yes does nothing and shows no message.
                    If XPFile = "XPEARNED.DAT" AndAlso Not PlayerX1 Is Nothing AndAlso Not PlayerX2 Is Nothing AndAlso Not PlayerX3 Is Nothing AndAlso Not PlayerX4 Is Nothing Then
                        Dim file1 As String() = {XPFile}
                        Dim file2 As String() = {SwingStatsFile}
                        Dim file3 As String() = {PuttingStatsFile}
                        Dim file4 As String() = {ShotStatsFile}

                        ' Value selection, maximums and positions are the same as in the USB
                        ' branch above.
                        If MaxXPCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(XPFile, 0, 16, &H98967F, 4, 4, file1)
                        Else
                            SaveBytes.WriteNumber(XPFile, 0, 16, CInt(XPInput.Text), 4, 4, file1)
                        End If

                        ' The SwingStatsFile writes use the cap 99 and positions 5572, 5570 and 5568,
                        ' matching the loader.
                        If MaxSwingSpeedCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(SwingStatsFile, 0, 5572, &H63, 4, 4, file2)
                        Else
                            SaveBytes.WriteNumber(SwingStatsFile, 0, 5572, CInt(SwingSpeedInput.Text), 4, 4, file2)
                        End If
                        If MaxTempoCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(SwingStatsFile, 0, 5570, &H63, 4, 4, file2)
                        Else
                            SaveBytes.WriteNumber(SwingStatsFile, 0, 5570, CInt(TempoInput.Text), 4, 4, file2)
                        End If
                        If MaxFeelCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(SwingStatsFile, 0, 5568, &H63, 4, 4, file2)
                        Else
                            SaveBytes.WriteNumber(SwingStatsFile, 0, 5568, CInt(FeelInput.Text), 4, 4, file2)
                        End If

                        ' The PuttingStatsFile writes use the cap 10 and positions 4, 2 and 0.
                        If MaxGreenReadingCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(PuttingStatsFile, 0, 4, &HA, 4, 4, file3)
                        Else
                            SaveBytes.WriteNumber(PuttingStatsFile, 0, 4, CInt(GreenReadingInput.Text), 4, 4, file3)
                        End If
                        If MaxPuttingSwingPlaneCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(PuttingStatsFile, 0, 2, &HA, 4, 4, file3)
                        Else
                            SaveBytes.WriteNumber(PuttingStatsFile, 0, 2, CInt(PuttingSwingPlaneInput.Text), 4, 4, file3)
                        End If
                        If MaxChokeCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(PuttingStatsFile, 0, 0, &HA, 4, 4, file3)
                        Else
                            SaveBytes.WriteNumber(PuttingStatsFile, 0, 0, CInt(ChokeInput.Text), 4, 4, file3)
                        End If

                        ' The ShotStatsFile writes use the cap 100 and positions 32, 28, 24, 44, 36 and 40.
                        If MaxSwingPlaneCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 32, &H64, 4, 4, file4)
                        Else
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 32, CInt(SwingPlaneInput.Text), 4, 4, file4)
                        End If
                        If MaxPowerBoostCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 28, &H64, 4, 4, file4)
                        Else
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 28, CInt(PowerBoostInput.Text), 4, 4, file4)
                        End If
                        If MaxBalanceCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 24, &H64, 4, 4, file4)
                        Else
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 24, CInt(BalanceInput.Text), 4, 4, file4)
                        End If
                        If MaxTouchCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 44, &H64, 4, 4, file4)
                        Else
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 44, CInt(TouchInput.Text), 4, 4, file4)
                        End If
                        If MaxFadeCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 36, &H64, 4, 4, file4)
                        Else
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 36, CInt(FadeInput.Text), 4, 4, file4)
                        End If
                        If MaxDrawCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 40, &H64, 4, 4, file4)
                        Else
                            SaveBytes.WriteNumber(ShotStatsFile, 0, 40, CInt(DrawInput.Text), 4, 4, file4)
                        End If

                        ' Each edited file replaces its entry at the old block, and a single
                        ' RebuildPackage follows all four AddFile calls.
                        thePackage.AddFile(XPFile, PlayerX1.Block)
                        thePackage.AddFile(SwingStatsFile, PlayerX2.Block)
                        thePackage.AddFile(PuttingStatsFile, PlayerX3.Block)
                        thePackage.AddFile(ShotStatsFile, PlayerX4.Block)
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
    ''' Asks for the save, a package (told by its magic) or the first of four plain files, chosen one
    ''' after the other into XPFile, SwingStatsFile, PuttingStatsFile and ShotStatsFile. From a package
    ''' XPFile is XPEARNED.DAT and the other three are the names typed; as the code reads and puts
    ''' back each file by that name, each is taken out under its name into the current folder, an
    ''' empty file where the package has none.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Title = "Open the XP file or the package"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
        If FileFromUSB Then
            XPFile = OpenFileDialog1.FileName
            OpenFileDialog1.Title = "Open the swing stats file"
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            SwingStatsFile = OpenFileDialog1.FileName
            OpenFileDialog1.Title = "Open the putting stats file"
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            PuttingStatsFile = OpenFileDialog1.FileName
            OpenFileDialog1.Title = "Open the shot stats file"
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ShotStatsFile = OpenFileDialog1.FileName
        Else
            thePackage = New STFSContentPackage(OpenFileDialog1.FileName)
            XPFile = "XPEARNED.DAT"
            SwingStatsFile = InputBox("Name of the swing stats file in the package:")
            PuttingStatsFile = InputBox("Name of the putting stats file in the package:")
            ShotStatsFile = InputBox("Name of the shot stats file in the package:")
            For Each Name As String In {XPFile, SwingStatsFile, PuttingStatsFile, ShotStatsFile}
                File.WriteAllBytes(Name, If(thePackage.Files(Name) Is Nothing, New Byte() {}, thePackage.ExtractFile(Name)))
            Next
        End If
        LoadStuffFromPackage()
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
