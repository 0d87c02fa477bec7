Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports Xbox_360_Tools_Infinity.GamesOldModuleNamespace
Imports PackageX.Profile
Imports DevComponents.DotNetBar.Controls
''' <summary>
''' Form whose load checks for the career save entry and lists two stats. Its save only confirms
''' and, on Yes for a package, looks up the entry without writing anything.
''' </summary>
Public Class UFC2009
    Private Sub LoadStuffFromPackage()
        Bar1.Enabled = True
        If FileFromUSB Then
            MainPanel.Enabled = True
        Else
            ' The entry is looked up in PlayerStatsStreamsPackage; when present, its stream is
            ' kept and the panel unlocked.
            If Not PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage) Is Nothing Then
                PlayerStatsFileStream = PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage).GetFileStream()
                MainPanel.Enabled = True
            Else
                MsgBox("Your Profile doesn't contain a CAREER-UFC2.SAV, so there's no Player Stats to edit.", MsgBoxStyle.Critical)
            End If
            ' Each list item carries a number in its Tag: 14 for Fight Money and 1958 for
            ' Weight Lifted. Nothing here clears the list first, so loading twice lists both
            ' items twice.
            StatsListView.Items.Add(New ListViewItem("Fight Money") With {.Tag = 14})
            StatsListView.Items.Add(New ListViewItem("Weight Lifted") With {.Tag = 1958})
        End If
    End Sub
    Private Sub Save()
        If FileFromUSB Then
            Select MsgBox("Dude, you are working on a file that is NOT using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                ' Yes runs no statements in the USB branch.
                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        Else
            Select MsgBox("Dude, you are working on a file that IS using a STFS package." & ControlChars.NewLine & "Are you sure you want to save your changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' The entry is fetched, but nothing is written or rebuilt.
                    Dim PlayerX As FileIO.FileEntry = PlayerStatsStreamsPackage.Files(PlayerStatsFromPackage)
                Case MsgBoxResult.No
                    MsgBox("Ok then don't save")
                Case MsgBoxResult.Cancel
                    MsgBox("You wussing the operation")
            End Select
        End If
        ' This runs after every branch, No and Cancel included, so each Save call ends with one
        ' more message box.
        MsgBox("")
    End Sub
    ''' <summary>
    ''' A package (told by its magic) opens into PlayerStatsStreamsPackage, to look for its
    ''' CAREER-UFC2.SAV; a plain file needs nothing more.
    ''' </summary>
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileFromUSB = Not STFSPackage.IsPackageMagic(File.ReadAllBytes(OpenFileDialog1.FileName))
            If Not FileFromUSB Then
                PlayerStatsStreamsPackage = New STFSContentPackage(OpenFileDialog1.FileName)
                PlayerStatsFromPackage = "CAREER-UFC2.SAV"
            End If
            LoadStuffFromPackage()
        End If
    End Sub

    Private Sub SaveFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileButton.Click
        Save()
    End Sub
End Class
