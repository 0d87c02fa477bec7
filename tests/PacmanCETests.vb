Option Compare Text

''' <summary>
''' Pac-Man CE opened from the main window on a package, and the package explorer its
''' Package Explorer button opens. tests/Data/pacman.bin.gz (made by make_stfs.py) holds save.dat and
''' Accounts/E000ABCD: the 0x80 marker at 0x90, then from 0x108 the seven values 1, 22, 333, 4444,
''' 55555, 666666 and 7777777, big-endian. pacman-nomarker.bin.gz is the same without the marker.
''' </summary>
Public Class PacmanCETests

    ''' <summary>
    ''' Points My.Settings.dir at a new folder and opens Pac-Man CE from the main window's list on the
    ''' package; gives the folder.
    ''' </summary>
    Private Shared Function OpenFromMainWindow(Name As String, Optional Texts As List(Of String) = Nothing) As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Xbox_360_Tools_Infinity.My.MySettings.Default.dir = Folder & "\"
        Dim Main As New Xbox360ToolsInfinity
        Main.Show()
        Using New DialogAnswerer(STFSPackageTests.Fixture(Name))
            StartTests.ActivateEditor(Main, "Pac-Man CE")
        End Using
        Using Answerer As New DialogAnswerer
            App.Forms.PacmanCE.Open.PerformClick()
            If Texts IsNot Nothing Then Texts.AddRange(Answerer.Texts)
        End Using
        Main.Close()
        Return Folder
    End Function

    <Fact>
    Public Sub OpenExtractsAndBacksUpThePackageAndShowsTheValues()
        Dim Folder As String = OpenFromMainWindow("pacman.bin.gz")
        Dim Editor = App.Forms.PacmanCE
        Assert.Equal({1, 22, 333, 4444, 55555, 666666}, {Editor.Extra1Input.Value, Editor.Extra2Input.Value, Editor.Extra3Input.Value,
                     Editor.ChampionshipInput.Value, Editor.Challange1Input.Value, Editor.Challange2Input.Value})
        Assert.Equal(File.ReadAllBytes(Editor.PlayerPath), File.ReadAllBytes(Path.Combine(Folder, "backups", "game (backup)")))
        Assert.Equal("Pac-Man CE save", File.ReadAllText(Path.Combine(Folder, "Data", "TempFolder", "game", "save.dat")))
        Assert.Equal(&H124, New FileInfo(Path.Combine(Folder, "Data", "TempFolder", "game", "Accounts", "E000ABCD")).Length)
        Editor.Close()
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub AnAccountsFileWithoutTheMarkerGetsTheMessageAndTheTempFolderIsRemoved()
        Dim Texts As New List(Of String)
        Dim Folder As String = OpenFromMainWindow("pacman-nomarker.bin.gz", Texts)
        Assert.Equal({New EndOfStreamException().Message}, Texts)
        Assert.False(Directory.Exists(Path.Combine(Folder, "Data", "TempFolder")))
        Assert.Equal(0, App.Forms.PacmanCE.Extra1Input.Value)
        App.Forms.PacmanCE.Close()
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub PackageExplorerButtonListsThePackagesFiles()
        Dim Folder As String = OpenFromMainWindow("pacman.bin.gz")
        App.Forms.PacmanCE.PackageExplorerButton.PerformClick()
        Dim Explorer = Application.OpenForms.OfType(Of PackageExplorer).Single
        Assert.Same(App.Forms.PacmanCE, Explorer.Owner)
        Assert.Equal({"save.dat", "E000ABCD"}, Explorer.FileContentsListView.Items.Cast(Of ListViewItem).Select(Function(Item) Item.Text))
        Explorer.Close()
        App.Forms.PacmanCE.Close()
        Directory.Delete(Folder, True)
    End Sub

End Class
