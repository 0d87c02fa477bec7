Option Compare Text
Imports PackageX.FileSystems.STFS

''' <summary>
''' Total Miner and Tiger Woods PGA Tour 11, 12 and 13, each opened from the main
''' window on a plain file and on a package, its values shown, saved with Yes and read back.
''' Data/stats-editors-1.bin.gz is a CON package (make_stfs.py) holding, in the two bytes the editors
''' read for each position: GameGPD.dat gold 500; pgatour11.dat XP 1000; XPEARNED.DAT XP 2000;
''' SWING.DAT feel, tempo and swing speed 50, 60, 70; PUTTING.DAT choke, putting swing plane and green
''' reading 3, 4, 5; SHOTS.DAT balance, power boost, swing plane, fade, draw and touch 11 to 16.
''' </summary>
Public Class StatsEditorsTests1
    Implements IDisposable

    ''' <summary>
    ''' The saves' folder; it is kept, as Mono's file dialog opens where the last file chosen was, and
    ''' a removed folder there stops it.
    ''' </summary>
    Private ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath, "StatsEditorsTests1")).FullName
    Private ReadOnly OldDir As String = Environment.CurrentDirectory
    Private ReadOnly Package As String = Path.Combine(Dir, "save.bin")
    Private ReadOnly Main As New Xbox360ToolsInfinity

    ''' <summary>Tiger Woods 12 takes the files out of a package into the current folder: Dir.</summary>
    Public Sub New()
        Environment.CurrentDirectory = Dir
        File.Copy(STFSPackageTests.Fixture("stats-editors-1.bin.gz"), Package, True)
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Shown As Form In Application.OpenForms.Cast(Of Form).ToList
            Shown.Close()
        Next
        Environment.CurrentDirectory = OldDir
        Array.ForEach(Directory.GetFiles(Dir), AddressOf File.Delete)
    End Sub

    Private Function ShowEditor(Of T As Form)(Name As String) As T
        StartTests.ActivateEditor(Main, Name)
        Return Application.OpenForms.OfType(Of T).Single
    End Function

    ''' <summary>Clicks a button, answering the dialogs it opens; gives what they said.</summary>
    Private Shared Function Click(Button As ToolStripItem, ParamArray Answers As Object()) As List(Of String)
        Using Answerer As New DialogAnswerer(Answers)
            Button.PerformClick()
            Return Answerer.Texts
        End Using
    End Function

    ''' <summary>A plain save of Size bytes with each value in the two bytes read for its position.</summary>
    Private Function Stats(Size As Integer, ParamArray PositionsAndValues As Integer()) As String
        Dim Data(Size - 1) As Byte
        For i As Integer = 0 To PositionsAndValues.Length - 1 Step 2
            Data(PositionsAndValues(i) + 2) = CByte(PositionsAndValues(i + 1) \ 256)
            Data(PositionsAndValues(i) + 3) = CByte(PositionsAndValues(i + 1) Mod 256)
        Next
        Dim FileName As String = Path.Combine(Dir, Path.GetRandomFileName)
        File.WriteAllBytes(FileName, Data)
        Return FileName
    End Function

    ''' <summary>The four bytes at Position of the file at a full path, or of the one named in the package, as hex.</summary>
    Private Function Held(FileName As String, Position As Integer) As String
        Dim Data As Byte() = If(Path.IsPathRooted(FileName), File.ReadAllBytes(FileName), New STFSContentPackage(Package).ExtractFile(FileName))
        Return BitConverter.ToString(Data, Position, 4).Replace("-", "")
    End Function

    <Fact>
    Public Sub TotalMinerShowsAndSavesTheGold()
        Dim Editor = ShowEditor(Of TotalMiner)("Total Miner")
        Dim Plain = Stats(28, 24, 10000)
        Click(Editor.OpenFileButton, Plain)
        Assert.Equal(10000, Editor.GoldInput.Value)
        Editor.GoldInput.Text = "23456"
        Assert.Equal("Done, all the files in the USB Device was modified", Click(Editor.SaveFileButton, DialogResult.Yes).Last)
        Assert.Equal("00005BA0", Held(Plain, 24))

        Click(Editor.OpenFileButton, Package)
        Assert.Equal(500, Editor.GoldInput.Value)
        Editor.MaxGoldCheckBox.Checked = True
        Assert.Equal("Done, all the files in the STFS Package was modified", Click(Editor.SaveFileButton, DialogResult.Yes).Last)
        Assert.Equal("174876E7", Held("GameGPD.dat", 24))
    End Sub

    <Fact>
    Public Sub TigerWoods11ShowsAndSavesTheXP()
        Dim Editor = ShowEditor(Of TigerWoodsPGATour11)("Tiger Woods PGA Tour 11")
        Dim Plain = Stats(16, 12, 300)
        Click(Editor.OpenFileButton, Plain)
        Assert.Equal(300, Editor.XPInput.Value)
        Editor.XPInput.Text = "1234"
        Click(Editor.SaveFileButton, DialogResult.Yes)
        Assert.Equal("000004D2", Held(Plain, 12))

        Click(Editor.OpenFileButton, Package)
        Assert.Equal(1000, Editor.XPInput.Value)
        Editor.MaxXPCheckBox.Checked = True
        Click(Editor.SaveFileButton, DialogResult.Yes)
        Assert.Equal("0098967F", Held("pgatour11.dat", 12))
        Click(Editor.OpenFileButton, Package)
        Assert.Equal(&H98967F, Editor.XPInput.Value)
    End Sub

    ''' <summary>Read back by opening the saves again, the thirteen values as typed, then the Max ones.</summary>
    <Fact>
    Public Sub TigerWoods12ShowsAndSavesTheThirteenStats()
        Dim Editor = ShowEditor(Of TigerWoodsPGATour12)("Tiger Woods PGA Tour 12")
        Dim Inputs = {Editor.XPInput, Editor.SwingSpeedInput, Editor.TempoInput, Editor.FeelInput, Editor.PuttingSwingPlaneInput, Editor.ChokeInput, Editor.GreenReadingInput,
                      Editor.BalanceInput, Editor.PowerBoostInput, Editor.SwingPlaneInput, Editor.FadeInput, Editor.DrawInput, Editor.TouchInput}
        Dim Shown As Func(Of Integer()) = Function() Inputs.Select(Function(Box) Box.Value).ToArray
        Dim Plain As Object() = {Stats(20, 16, 2000), Stats(5576, 5568, 50, 5570, 60, 5572, 70),
                                 Stats(8, 0, 3, 2, 4, 4, 5), Stats(48, 24, 11, 28, 12, 32, 13, 36, 14, 40, 15, 44, 16)}
        Click(Editor.OpenFileButton, Plain)
        Assert.Equal({2000, 70, 60, 50, 4, 3, 5, 11, 12, 13, 14, 15, 16}, Shown())
        For Each Box In Inputs
            Box.Text = CStr(Box.Value + 1)
        Next
        Click(Editor.SaveFileButton, DialogResult.Yes)
        Click(Editor.OpenFileButton, Plain)
        Assert.Equal({2001, 71, 61, 51, 5, 4, 6, 12, 13, 14, 15, 16, 17}, Shown())

        Dim FromPackage As Object() = {Package, "SWING.DAT", "PUTTING.DAT", "SHOTS.DAT"}
        Click(Editor.OpenFileButton, FromPackage)
        Assert.Equal({2000, 70, 60, 50, 4, 3, 5, 11, 12, 13, 14, 15, 16}, Shown())
        For Each Max In {Editor.MaxXPCheckBox, Editor.MaxSwingSpeedCheckBox, Editor.MaxTempoCheckBox, Editor.MaxFeelCheckBox, Editor.MaxPuttingSwingPlaneCheckBox, Editor.MaxChokeCheckBox,
                         Editor.MaxGreenReadingCheckBox, Editor.MaxBalanceCheckBox, Editor.MaxPowerBoostCheckBox, Editor.MaxSwingPlaneCheckBox, Editor.MaxFadeCheckBox, Editor.MaxDrawCheckBox, Editor.MaxTouchCheckBox}
            Max.Checked = True
        Next
        Assert.Equal("Done, all the files in the STFS Package was modified", Click(Editor.SaveFileButton, DialogResult.Yes).Last)
        Click(Editor.OpenFileButton, FromPackage)
        Assert.Equal({&H98967F, 99, 99, 99, 10, 10, 10, 100, 100, 100, 100, 100, 100}, Shown())
        Assert.Equal("0098967F", Held("XPEARNED.DAT", 16))
    End Sub

    ''' <summary>Its Save asks and writes nothing, whatever the answer.</summary>
    <Fact>
    Public Sub TigerWoods13LoadsAndConfirmsOnly()
        Dim Editor = ShowEditor(Of TigerWoodsPGATour13)("Tiger Woods PGA Tour 13")
        Dim Plain = Stats(8, 0, 1)
        Click(Editor.OpenFileButton, Plain)
        Assert.True(Editor.MainPanel.Enabled)
        Assert.Single(Click(Editor.SaveFileButton, DialogResult.Yes))

        Dim Before As Byte() = File.ReadAllBytes(Package)
        Click(Editor.OpenFileButton, Package, "XPEARNED.DAT")
        Assert.NotNull(Editor.PlayerStatsFileStream)
        Assert.Single(Click(Editor.SaveFileButton, DialogResult.Yes))
        Assert.Equal(Before, File.ReadAllBytes(Package))
        Assert.Equal("00000001", Held(Plain, 0))
    End Sub

    <Fact>
    Public Sub NoAndCancelWriteNothing()
        Dim Editor = ShowEditor(Of TotalMiner)("Total Miner")
        Dim Plain = Stats(28, 24, 10000)
        Click(Editor.OpenFileButton, Plain)
        Editor.GoldInput.Text = "1"
        Assert.Equal("Ok then don't save", Click(Editor.SaveFileButton, DialogResult.No).Last)
        Assert.Equal("00002710", Held(Plain, 24))

        Dim Before As Byte() = File.ReadAllBytes(Package)
        Click(Editor.OpenFileButton, Package)
        Editor.GoldInput.Text = "1"
        Assert.Equal("You wussing the operation", Click(Editor.SaveFileButton, DialogResult.Cancel).Last)
        Assert.Equal("000001F4", Held(Editor.GameGPDFilePath, 24))
        Assert.Equal(Before, File.ReadAllBytes(Package))
    End Sub

End Class
