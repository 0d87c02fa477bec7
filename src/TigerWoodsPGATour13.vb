Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Form with a single value editor. Its load only checks for the package entry and unlocks the
''' panel. Its save asks for confirmation but writes nothing, whatever the answer.
''' </summary>
Public Class TigerWoodsPGATour13
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True
        Else
            ' The entry named by PlayerStatsFromPackage is looked up in PlayerStatsStreamsPackage;
            ' when present, its stream is kept and the panel unlocked.
            If Not PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage) Is Nothing Then
                PlayerStatsFileStream = PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage).GetFileStream()
                MainPanel.Enabled = True
            Else

                MsgBox("Your Profile doesn't contain a .dat, so there's no Player Stats to edit.", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
    Private Sub Save()
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                ' Yes has no statements in either branch, so confirming changes nothing on disk or
                ' in the package.
                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Asks for the save. A package (told by its magic) is opened into
    ''' PlayerStatsStreamsPackage, and as the code names no file in it, the name is asked for.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
            If Not FileFromUSB Then
                PlayerStatsStreamsPackage = New STFSContentPackage(OpenFileDialog1.FileName)
                PlayerStatsFromPackage = InputBox("Name of the stats file in the package:")
            End If
            LoadStuffFromPackage()
        End If
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
