Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Editor for one experience value. LoadStuffFromPackage fills XPInput from PlayerStatsFilePath.
''' Save writes XPInput, or a fixed maximum, back to the same path; when the source is a package it
''' then puts that file back into thePackage and rebuilds it. FileFromUSB picks the branch in both
''' methods, so it must be set before either is called.
''' </summary>
Public Class TigerWoodsPGATour11
    ''' <summary>
    ''' The toolbar is enabled first on both paths, so its buttons stay usable even when the package
    ''' has no stats file.
    ''' </summary>
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True
            ' The text SaveBytes.ReadHex returns for the four bytes at position 12 is parsed as
            ' hexadecimal; "000003E8", for example, shows as 1000 in XPInput.
            XPInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 12, 4), 16)
        Else
            ' The entry is looked up by PlayerStatsFromPackage, and only when it exists is its
            ' stream kept in PlayerStatsFileStream and the edit panel unlocked.
            If Not thePackage.Files(PlayerStatsFromPackage) Is Nothing Then
                PlayerStatsFileStream = thePackage.Files(PlayerStatsFromPackage).GetFileStream()
                MainPanel.Enabled = True
            Else
                MsgBox("Your Profile doesn't contain a PGATOUR11.dat, so there's no Player Stats to edit.", MsgBoxStyle.Critical)
            End If
            ' This read uses PlayerStatsFilePath, not the stream fetched above, and it runs even
            ' after the missing-file message.
            XPInput.Text = Convert.ToInt32(SaveBytes.ReadHex(PlayerStatsFilePath, 0, 12, 4), 16)
        End If
    End Sub
    ''' <summary>
    ''' Both branches first ask Yes/No/Cancel; No and Cancel only show a message and write nothing.
    ''' </summary>
    Private Sub Save()
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    Dim file As String() = {PlayerStatsFilePath}
                    ' A ticked MaxXPCheckBox overrides whatever is typed and writes &H98967F,
                    ' which is 9,999,999.
                    If MaxXPCheckBox.Checked = True Then
                        ' The value goes into SaveBytes.WriteNumber at position 12 with widths
                        ' 4, 4 and the one-element path array.
                        SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 12, &H98967F, 4, 4, file)
                    Else
                        SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 12, CInt(XPInput.Text), 4, 4, file)
                    End If
                    MsgBox("Done, all the files in the USB Device was modified")
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' The entry is fetched before the write so that its Block can be handed to
                    ' AddFile afterwards.
                    Dim PlayerX As FileIO.FileEntry = thePackage.Files(PlayerStatsFromPackage)

                    ' Option Compare Text makes this comparison case-insensitive; for any other
                    ' name, or a package without the entry, Yes does nothing and shows no message.
                    If PlayerStatsFromPackage = "pgatour11.dat" AndAlso Not PlayerX Is Nothing Then
                        Dim file As String() = {PlayerStatsFilePath}
                        If MaxXPCheckBox.Checked = True Then
                            SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 12, &H98967F, 4, 4, file)
                        Else
                            SaveBytes.WriteNumber(PlayerStatsFilePath, 0, 12, CInt(XPInput.Text), 4, 4, file)
                        End If
                        ' The edited file replaces the package entry at the old entry's block, and
                        ' RebuildPackage runs only after that.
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
    ''' Asks for the save: a package (told by its magic) is opened into
    ''' thePackage and its pgatour11.dat taken out to PlayerStatsFilePath, an empty file where it has
    ''' none; a plain file is read where it is.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
            If FileFromUSB Then
                PlayerStatsFilePath = OpenFileDialog1.FileName
            Else
                thePackage = New STFSContentPackage(OpenFileDialog1.FileName)
                PlayerStatsFromPackage = "pgatour11.dat"
                PlayerStatsFilePath = Path.Combine(Path.GetTempPath, PlayerStatsFromPackage)
                File.WriteAllBytes(PlayerStatsFilePath, If(thePackage.Files(PlayerStatsFromPackage) Is Nothing, New Byte() {}, thePackage.ExtractFile(PlayerStatsFromPackage)))
            End If
            LoadStuffFromPackage()
        End If
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
