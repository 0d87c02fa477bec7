Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Form whose load only checks for the stats entry and unlocks the panel. On Yes for a package, its
''' save adds the file at PlayerStatsFilePath back at the entry's block and rebuilds the package.
''' Neither method reads or writes any stat value.
''' </summary>
Public Class TrialsEvolution
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True
        Else
            ' The lookup is in PlayerStatsStreamsPackage by PlayerStatsFromPackage; when the entry
            ' is present, its stream is kept and the panel unlocked.
            If Not PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage) Is Nothing Then
                PlayerStatsFileStream = PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage).GetFileStream()
                MainPanel.Enabled = True
            Else
                MsgBox("Your Profile doesn't contain a GameGPD.dat, so there's no Player Stats to edit.", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
    Private Sub Save()
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                ' Yes runs no statements here, so the USB file is left as it is.
                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' The entry's Block is read first, then PlayerStatsFilePath is added at that
                    ' block and the package rebuilt; a package without the entry is left as it is.
                    ' No success message follows.
                    Dim PlayerX As FileIO.FileEntry = PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage)
                    If Not PlayerX Is Nothing Then
                        PlayerStatsStreamsPackage.AddFile(PlayerStatsFilePath, PlayerX.Block)
                        PlayerStatsStreamsPackage.RebuildPackage()
                    End If
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' A package (told by its magic) opens into PlayerStatsStreamsPackage, and its GameGPD.dat is
    ''' taken out to the temp folder; a plain file is used where it is.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
            If FileFromUSB Then
                PlayerStatsFilePath = OpenFileDialog1.FileName
            Else
                PlayerStatsStreamsPackage = New STFSContentPackage(OpenFileDialog1.FileName)
                PlayerStatsFromPackage = "GameGPD.dat"
                PlayerStatsFilePath = Path.Combine(Path.GetTempPath(), PlayerStatsFromPackage)
                If Not PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage) Is Nothing Then File.WriteAllBytes(PlayerStatsFilePath, PlayerStatsStreamsPackage.ExtractFile(PlayerStatsFromPackage))
            End If
            LoadStuffFromPackage()
        End If
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
