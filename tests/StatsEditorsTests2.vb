Option Compare Text
Imports PackageX.FileSystems.STFS

''' <summary>
''' Top Spin 4, Transformers 2, Trials Evolution and UFC 2009, each opened from
''' the main window, given a plain file and then a package (tests/Data/stats-editors2.bin.gz, made
''' with make_stfs.py: XPEarned.dat, Stats.dat, "Transformers 2 - Saved Game", GameGPD.dat and
''' CAREER-UFC2.SAV), shown and saved with Yes.
''' </summary>
Public Class StatsEditorsTests2

    ''' <summary>
    ''' The {0} slot gets "IS" when a package was opened and "is NOT" for a plain file; the tests
    ''' below check both forms.
    ''' </summary>
    Private Const Question As String = "Dude, you are working on a file that {0} using a STFS package." & vbCrLf & "Are you sure you want to save your changes?"

    ''' <summary>Opens the editor from the main window's list and gives back its form.</summary>
    Private Shared Function OpenEditor(Of T As Form)(Name As String) As T
        ' The editor is reached through the main window's own list, so the test covers the same
        ' launch path a user takes.
        Dim Main As New Xbox360ToolsInfinity
        Main.Show()
        StartTests.ActivateEditor(Main, Name)
        Main.Close()
        ' Single throws if no form of type T is open, or more than one. So every test closes its
        ' editor before opening another of the same kind.
        Return Application.OpenForms.OfType(Of T).Single
    End Function

    ''' <summary>A file of Size bytes holding each value big-endian at the position before it.</summary>
    Private Shared Function MakeFile(Size As Integer, ParamArray PositionsAndValues As Integer()) As String
        ' Builds a zero-filled temporary file from position/value pairs; for example, MakeFile(16,
        ' 8, 25) gives 16 bytes with 00 00 00 19 at offsets 8 to 11. The pairs are read two at a
        ' time, so an odd count would index past the array.
        Dim Data(Size - 1) As Byte
        For i = 0 To PositionsAndValues.Length - 1 Step 2
            ' BitConverter gives the host's byte order (little-endian on the usual hosts), so
            ' reversing the four bytes puts the most significant byte first.
            Dim Value = BitConverter.GetBytes(PositionsAndValues(i + 1))
            Array.Reverse(Value)
            Value.CopyTo(Data, PositionsAndValues(i))
        Next
        Dim FilePath = Path.GetTempFileName()
        File.WriteAllBytes(FilePath, Data)
        Return FilePath
    End Function

    Private Shared Function ValueAt(Data As Byte(), Position As Integer) As Integer
        ' Reverses MakeFile's encoding. It takes the four bytes at Position, flips them back to
        ' host order and converts them. If fewer than four bytes remain, ToInt32 throws rather
        ' than returning a value.
        Return BitConverter.ToInt32(Data.Skip(Position).Take(4).Reverse().ToArray(), 0)
    End Function

    ''' <summary>Opens with the answers given, then saves with Yes; gives back what the dialogs said.</summary>
    Private Shared Function OpenAndSave(OpenButton As ToolStripItem, SaveButton As ToolStripItem, Prepare As Action, ParamArray OpenAnswers As Object()) As List(Of String)
        ' The open answers are used by the dialogs that the open click raises. That is the file
        ' chooser first and then, for editors that ask, a second path or an entry name.
        Using Answerer As New DialogAnswerer(OpenAnswers)
            OpenButton.PerformClick()
        End Using
        ' Prepare runs after the file is loaded and before the save, so it sees the values the
        ' editor displays and can change them.
        Prepare()
        Using Answerer As New DialogAnswerer(DialogResult.Yes)
            SaveButton.PerformClick()
            ' Only the dialog texts from the save are returned; those from the open are dropped
            ' with the first answerer.
            Return Answerer.Texts
        End Using
    End Function

    ''' <summary>Saves with Yes a package that lacks the editor's save: the package is left as it was.</summary>
    Private Shared Sub YesLeavesThePackage(SaveButton As ToolStripItem, Package As String)
        Dim Before = File.ReadAllBytes(Package)
        Using Answerer As New DialogAnswerer(DialogResult.Yes)
            SaveButton.PerformClick()
            ' The question is the only text raised, so no completion message follows the Yes.
            Assert.Equal({String.Format(Question, "IS")}, Answerer.Texts)
        End Using
        ' A byte-for-byte comparison shows that nothing in the package was rewritten.
        Assert.Equal(Before, File.ReadAllBytes(Package))
    End Sub

    <Fact>
    Public Sub TopSpin4ShowsAndSavesLevelXPAndVotes()
        ' The main file holds level 25 at offset 8. The XP file holds 12 at offset 72 and 5000 at
        ' offset 76.
        Dim MainFile = MakeFile(16, 8, 25), XPFile = MakeFile(80, 72, 12, 76, 5000)
        Dim Editor = OpenEditor(Of TopSpin4)("Top Spin 4")
        Dim Shown As New List(Of Integer)
        Dim Texts = OpenAndSave(Editor.OpenFileButton, Editor.SaveFileButton, Sub()
            Shown.AddRange({Editor.LevelInput.Value, Editor.XPInput.Value, Editor.AllStarVotesInput.Value})
            Editor.LevelInput.Text = "30"
            Editor.MaxXPCheckBox.Checked = True
        End Sub, MainFile, XPFile)
        ' Level comes from the main file's offset 8, XP from the XP file's offset 76 and votes
        ' from offset 72.
        Assert.Equal({25, 5000, 12}, Shown)
        Assert.Equal({String.Format(Question, "is NOT"), "Done, all the files in the USB Device was modified"}, Texts)
        Assert.Equal(30, ValueAt(File.ReadAllBytes(MainFile), 8))
        ' The votes at 72 keep their 12, while the max XP check box writes 10000000 over the 5000
        ' at 76.
        Assert.Equal({12, 10000000}, {ValueAt(File.ReadAllBytes(XPFile), 72), ValueAt(File.ReadAllBytes(XPFile), 76)})
        Editor.Close()

        ' The package carries the same numbers as the plain files, so the values shown below match
        ' those of the first pass.
        Dim Package = STFSPackageTests.Fixture("stats-editors2.bin.gz")
        Editor = OpenEditor(Of TopSpin4)("Top Spin 4")
        Texts = OpenAndSave(Editor.OpenFileButton, Editor.SaveFileButton, Sub()
            Shown.Clear()
            Shown.AddRange({Editor.LevelInput.Value, Editor.XPInput.Value, Editor.AllStarVotesInput.Value})
            Editor.MaxLevelCheckBox.Checked = True
            Editor.AllStarVotesInput.Text = "40"
        End Sub, Package, "Stats.dat")
        Assert.Equal({25, 5000, 12}, Shown)
        Assert.Equal({String.Format(Question, "IS"), "Done, all the files in the STFS Package was modified"}, Texts)
        Dim Saved As New STFSContentPackage(Package)
        ' In a package the level lives in XPEarned.dat. The max level check box writes 4000 there.
        Assert.Equal(4000, ValueAt(Saved.ExtractFile("XPEarned.dat"), 8))
        ' Stats.dat takes the role of the plain XP file: the typed 40 lands at 72 and XP stays
        ' 5000 at 76.
        Assert.Equal({40, 5000}, {ValueAt(Saved.ExtractFile("Stats.dat"), 72), ValueAt(Saved.ExtractFile("Stats.dat"), 76)})
        ' A second save finds the XP file again.
        Using Answerer As New DialogAnswerer(DialogResult.Yes)
            Editor.SaveFileButton.PerformClick()
            Assert.Equal("Done, all the files in the STFS Package was modified", Answerer.Texts.Last)
        End Using
        Editor.Close()
    End Sub

    <Fact>
    Public Sub Transformers2ShowsAndSavesTheFourPoints()
        For Each FromPackage In {False, True}
            ' In the plain file the four points are stored big-endian at offsets 8, 12, 16 and 20.
            ' The package's save entry holds the same four values.
            Dim SaveFile = If(FromPackage, STFSPackageTests.Fixture("stats-editors2.bin.gz"), MakeFile(24, 8, 100, 12, 200, 16, 300, 20, 400))
            Dim Editor = OpenEditor(Of Transformers2)("Transformers 2")
            Dim Shown As New List(Of Integer)
            Dim Texts = OpenAndSave(Editor.OpenFileButton, Editor.SaveFileButton, Sub()
                Shown.AddRange({Editor.AutoBotsEnergonPointsInput.Value, Editor.AutoBotsCampaignPointsInput.Value, Editor.DeceopticonsEnergonPointsInput.Value, Editor.DeceopticonsCampaignPointsInput.Value})
                Editor.AutoBotsCampaignPointsInput.Text = "250"
                Editor.MaxDeceopticonsCampaignPointsCheckBox.Checked = True
            End Sub, SaveFile)
            Assert.Equal({100, 200, 300, 400}, Shown)
            ' Only the last text is checked, because both paths end with a completion message
            ' naming where the change went.
            Assert.Equal(If(FromPackage, "Done, all the files in the STFS Package was modified", "Done, all the files in the USB Device was modified"), Texts.Last)
            Dim Data = If(FromPackage, New STFSContentPackage(SaveFile).ExtractFile("Transformers 2 - Saved Game"), File.ReadAllBytes(SaveFile))
            ' The typed 250 reaches offset 12, and the max check box for the second campaign value
            ' writes &H583200 at offset 20. Offsets 8 and 16 keep their values.
            Assert.Equal({100, 250, 300, &H583200}, {ValueAt(Data, 8), ValueAt(Data, 12), ValueAt(Data, 16), ValueAt(Data, 20)})
            Editor.Close()
        Next
    End Sub

    <Fact>
    Public Sub TrialsEvolutionLoadsAndSavesOnlyThePackageBack()
        For Each FromPackage In {False, True}
            ' Offset 0 holds 7 in the plain file; the test only needs the file to load, not a
            ' value read from it.
            Dim SaveFile = If(FromPackage, STFSPackageTests.Fixture("stats-editors2.bin.gz"), MakeFile(16, 0, 7))
            Dim Before = File.ReadAllBytes(SaveFile)
            Dim Editor = OpenEditor(Of TrialsEvolution)("Trials Evolution")
            Dim Texts = OpenAndSave(Editor.OpenFileButton, Editor.SaveFileButton, Sub() Assert.True(Editor.MainPanel.Enabled), SaveFile)
            ' One text only: the save asks its question and reports nothing after the Yes.
            Assert.Equal({String.Format(Question, If(FromPackage, "IS", "is NOT"))}, Texts)
            If FromPackage Then
                ' On a package, the save writes the editor's working copy back as the GameGPD.dat
                ' entry, so the two byte arrays must match.
                Assert.Equal(File.ReadAllBytes(Editor.PlayerStatsFilePath), New STFSContentPackage(SaveFile).ExtractFile("GameGPD.dat"))
            Else
                ' On a plain file, saving with Yes leaves every byte as it was.
                Assert.Equal(Before, File.ReadAllBytes(SaveFile))
            End If
            Editor.Close()
        Next
    End Sub

    <Fact>
    Public Sub UFC2009ListsTheStatsOfAPackageAndOnlyConfirms()
        For Each FromPackage In {False, True}
            Dim SaveFile = If(FromPackage, STFSPackageTests.Fixture("stats-editors2.bin.gz"), MakeFile(16))
            Dim Before = File.ReadAllBytes(SaveFile)
            Dim Editor = OpenEditor(Of UFC2009)("UFC 2009")
            Dim Texts = OpenAndSave(Editor.OpenFileButton, Editor.SaveFileButton, Sub() Assert.True(Editor.MainPanel.Enabled), SaveFile)
            ' The stats list is filled from the package's CAREER-UFC2.SAV and stays empty for a
            ' plain file of zero bytes.
            Assert.Equal(If(FromPackage, "Fight Money, Weight Lifted", ""), String.Join(", ", Editor.StatsListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text)))
            ' After the question, one more dialog is raised whose text is empty.
            Assert.Equal({String.Format(Question, If(FromPackage, "IS", "is NOT")), ""}, Texts)
            ' Both paths leave the source bytes untouched, so UFC 2009 only asks and confirms.
            Assert.Equal(Before, File.ReadAllBytes(SaveFile))
            Editor.Close()
        Next
    End Sub

    <Fact>
    Public Sub APackageWithoutTheSaveSaysSo()
        Dim Trials = OpenEditor(Of TrialsEvolution)("Trials Evolution")
        ' The stfs-con fixture lacks both GameGPD.dat and CAREER-UFC2.SAV, so each editor stops
        ' after reporting the missing entry.
        Using Answerer As New DialogAnswerer(STFSPackageTests.Fixture("stfs-con.bin.gz"))
            Trials.OpenFileButton.PerformClick()
            Assert.Equal({"Your Profile doesn't contain a GameGPD.dat, so there's no Player Stats to edit."}, Answerer.Texts)
        End Using
        Assert.False(Trials.MainPanel.Enabled)
        ' The package path is taken from the editor's own file dialog, the one the answerer just
        ' filled in.
        YesLeavesThePackage(Trials.SaveFileButton, Trials.OpenFileDialog1.FileName)
        Trials.Close()
        Dim UFC = OpenEditor(Of UFC2009)("UFC 2009")
        Using Answerer As New DialogAnswerer(STFSPackageTests.Fixture("stfs-con.bin.gz"))
            UFC.OpenFileButton.PerformClick()
            Assert.Equal({"Your Profile doesn't contain a CAREER-UFC2.SAV, so there's no Player Stats to edit."}, Answerer.Texts)
        End Using
        Assert.False(UFC.MainPanel.Enabled)
        UFC.Close()
    End Sub

    <Fact>
    Public Sub TheOtherEditorsGivenAPackageWithoutTheSaveSaySoAndShowZero()
        ' The old directory is kept so that the Finally block can restore it. Later tests then
        ' resolve relative paths as before.
        Dim Package = STFSPackageTests.Fixture("stfs-con.bin.gz"), OldDir = Environment.CurrentDirectory
        Dim Message As String = "Your Profile doesn't contain a {0}, so there's no Player Stats to edit."
        ' Tiger Woods 12 takes the files out of a package into the current folder.
        Environment.CurrentDirectory = Path.GetTempPath
        Try
            Dim Miner = OpenEditor(Of TotalMiner)("Total Miner")
            Using Answerer As New DialogAnswerer(Package)
                Miner.OpenFileButton.PerformClick()
                Assert.Equal({String.Format(Message, "GameGPD.dat")}, Answerer.Texts)
            End Using
            ' A failed load leaves the panel locked and the input at zero.
            Assert.Equal({False, 0}, {Miner.MainPanel.Enabled, Miner.GoldInput.Value})
            YesLeavesThePackage(Miner.SaveFileButton, Package)
            Miner.Close()
            Dim Tiger11 = OpenEditor(Of TigerWoodsPGATour11)("Tiger Woods PGA Tour 11")
            Using Answerer As New DialogAnswerer(Package)
                Tiger11.OpenFileButton.PerformClick()
                Assert.Equal({String.Format(Message, "PGATOUR11.dat")}, Answerer.Texts)
            End Using
            Assert.Equal({False, 0}, {Tiger11.MainPanel.Enabled, Tiger11.XPInput.Value})
            YesLeavesThePackage(Tiger11.SaveFileButton, Package)
            Tiger11.Close()
            Dim Tiger12 = OpenEditor(Of TigerWoodsPGATour12)("Tiger Woods PGA Tour 12")
            ' Tiger Woods 12 takes three further entry names after the package. Its message still
            ' names XPEARNED.DAT, the entry it lacks.
            Using Answerer As New DialogAnswerer(Package, "SWING.DAT", "PUTTING.DAT", "SHOTS.DAT")
                Tiger12.OpenFileButton.PerformClick()
                Assert.Equal({String.Format(Message, "XPEARNED.DAT")}, Answerer.Texts)
            End Using
            Assert.Equal({False, 0, 0, 0, 0}, {Tiger12.MainPanel.Enabled, Tiger12.XPInput.Value, Tiger12.SwingSpeedInput.Value, Tiger12.ChokeInput.Value, Tiger12.TouchInput.Value})
            YesLeavesThePackage(Tiger12.SaveFileButton, Package)
            Tiger12.Close()
            Dim TopSpin = OpenEditor(Of TopSpin4)("Top Spin 4")
            ' A plain file whose XP file is not chosen opens nothing.
            Using Answerer As New DialogAnswerer(MakeFile(16, 8, 25), Nothing)
                TopSpin.OpenFileButton.PerformClick()
            End Using
            Assert.False(TopSpin.MainPanel.Enabled)
            Using Answerer As New DialogAnswerer(Package, "Stats.dat")
                TopSpin.OpenFileButton.PerformClick()
                ' The message names only ".dat" here, unlike the full entry names the other
                ' editors report.
                Assert.Equal({String.Format(Message, ".dat")}, Answerer.Texts)
            End Using
            Assert.Equal({False, 0, 0, 0}, {TopSpin.MainPanel.Enabled, TopSpin.LevelInput.Value, TopSpin.XPInput.Value, TopSpin.AllStarVotesInput.Value})
            YesLeavesThePackage(TopSpin.SaveFileButton, Package)
            TopSpin.Close()
            ' Transformers 2 unlocks its panel even so, as its code says.
            Dim Transformers = OpenEditor(Of Transformers2)("Transformers 2")
            Using Answerer As New DialogAnswerer(Package)
                Transformers.OpenFileButton.PerformClick()
                Assert.Equal({"Your Profile doesn't contain a Save Game File, so there's no stats to modify."}, Answerer.Texts)
            End Using
            ' All four points read zero after the failed load.
            Assert.Equal({0, 0, 0, 0}, {Transformers.AutoBotsEnergonPointsInput.Value, Transformers.AutoBotsCampaignPointsInput.Value, Transformers.DeceopticonsEnergonPointsInput.Value, Transformers.DeceopticonsCampaignPointsInput.Value})
            YesLeavesThePackage(Transformers.SaveFileButton, Package)
            Transformers.Close()
        Finally
            Environment.CurrentDirectory = OldDir
        End Try
    End Sub

    <Fact>
    Public Sub NoAndCancelWriteNothing()
        ' The loops cover every pairing of No or Cancel with a plain file or a package, four runs
        ' in all.
        For Each Answer In {DialogResult.No, DialogResult.Cancel}
            For Each FromPackage In {False, True}
                ' Offset 8 starts at 100, and in the package's save entry it also holds 100, so
                ' the same check fits both sources.
                Dim SaveFile = If(FromPackage, STFSPackageTests.Fixture("stats-editors2.bin.gz"), MakeFile(24, 8, 100))
                Dim Before = File.ReadAllBytes(SaveFile)
                Dim Editor = OpenEditor(Of Transformers2)("Transformers 2")
                Using Answerer As New DialogAnswerer(SaveFile)
                    Editor.OpenFileButton.PerformClick()
                End Using
                ' The max check box changes the value on screen only. Neither answer should let
                ' that change reach a file.
                Editor.MaxAutoBotsPointsCheckBox.Checked = True
                Using Answerer As New DialogAnswerer(Answer)
                    Editor.SaveFileButton.PerformClick()
                    ' Each refusal has its own closing message, so the answers are told apart by
                    ' the last text.
                    Assert.Equal(If(Answer = DialogResult.No, "Ok then don't save", "You wussing the operation"), Answerer.Texts.Last)
                End Using
                Assert.Equal(Before, File.ReadAllBytes(SaveFile))
                ' The working copy also keeps 100 at offset 8. Declining the save therefore writes
                ' neither the source nor the extracted file.
                Assert.Equal(100, ValueAt(File.ReadAllBytes(Editor.PlayerStatsFilePath), 8))
                Editor.Close()
            Next
        Next
    End Sub

End Class
