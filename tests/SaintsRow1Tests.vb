Option Compare Text

''' <summary>
''' The Saints Row save editor, opened from the main window. Weapon codes below are the CRC-32
''' (zlib) of the game's names, most-significant byte first: knife BA409828, glock 4BFB1852, ak47
''' E5CB3D43, mac10 8E0F96E0, twelve_gauge A5A63E50, rpg_launcher CDE8F025, molotov B9D35120,
''' baseball_bat 4A24DDF3, magnum 24095A1C.
''' </summary>
Public Class SaintsRow1Tests

    ''' <summary>
    ''' A save with the header, money 5000 at &amp;HA20, infinite respect (&amp;H19 at &amp;H8EA), the six ammo records in
    ''' their order (counts 100 to 105), D-pad slots 1 to 4 and the seven weapons.
    ''' </summary>
    Private Shared Function MakeSave(Optional Header As Integer = &H58398201) As String
        ' The upper bound 0x1B0B8 gives 0x1B0B9 bytes, so the last D-pad slot, at 0x1B0B7, fits.
        Dim Data(&H1B0B8) As Byte
        ' BitConverter writes least significant byte first, so the header lands at 0x4D4 as 01 82
        ' 39 58; the invalid-header test passes any other value.
        BitConverter.GetBytes(Header).CopyTo(Data, &H4D4)
        BitConverter.GetBytes(5000).CopyTo(Data, &HA20)
        Data(&H8EA) = &H19
        Dim Ids As Byte() = {&H87, &H8A, &H8C, &H8E, &H8F, &H92}
        ' The six ammo records are 0x44 apart; in each one, byte 0 is 1, byte 5 is the id and byte
        ' 15 is the count. For k = 2 the record starts at 0x14509 and its count, 102, is at
        ' 0x14518.
        For k = 0 To 5
            Data(&H14481 + k * &H44) = 1
            Data(&H14481 + k * &H44 + 5) = Ids(k)
            Data(&H14481 + k * &H44 + 15) = CByte(100 + k)
        Next
        ' The four D-pad slots are on odd offsets, two bytes apart.
        Data(&H1B0B1) = 1 : Data(&H1B0B3) = 2 : Data(&H1B0B5) = 3 : Data(&H1B0B7) = 4
        Dim Weapons = {(&H19E63, &HBA409828UI), (&H1A2B3, &H4BFB1852UI), (&H1A2DB, &HE5CB3D43UI), (&H1A2DF, &H8E0F96E0UI),
                       (&H1A2E3, &HA5A63E50UI), (&H1A2E7, &HCDE8F025UI), (&H1A2EB, &HB9D35120UI)}
        For Each W In Weapons
            ' GetBytes gives the least significant byte first, and Reverse turns it around, so the
            ' knife is stored as BA 40 98 28 at 0x19E63.
            Dim Code As Byte() = BitConverter.GetBytes(W.Item2)
            Array.Reverse(Code)
            Code.CopyTo(Data, W.Item1)
        Next
        Dim Path As String = IO.Path.GetTempFileName
        File.WriteAllBytes(Path, Data)
        Return Path
    End Function

    ''' <summary>Opens Saints Row from the main window's list and the file with its Open button.</summary>
    Private Shared Function OpenFromMainWindow(Path As String, Optional Texts As List(Of String) = Nothing) As SaintsRow1
        Dim Main As New Xbox360ToolsInfinity
        Main.Show()
        StartTests.ActivateEditor(Main, "Saints Row")
        Dim Editor As SaintsRow1 = App.Forms.SaintsRow1
        ' The path answers the open-file dialog, and every message box after it gets OK; the texts
        ' are copied before the answerer is disposed.
        Using Answerer As New DialogAnswerer(Path)
            Editor.OpenFileButton.PerformClick()
            If Texts IsNot Nothing Then Texts.AddRange(Answerer.Texts)
        End Using
        ' Only the main window is closed; the editor stays open for the caller.
        Main.Close()
        Return Editor
    End Function

    <Fact>
    Public Sub OpenShowsTheValuesAndCloseTwiceSaysItIsClosed()
        Dim Path As String = MakeSave()
        Dim Editor = OpenFromMainWindow(Path)
        Assert.True(Editor.MainPanel.Visible)
        Assert.Equal(5000, Editor.MoneyInput.Value)
        Assert.True(Editor.InfiniteRespectCheckBox.Checked)
        Assert.Equal({100, 101, 102, 103, 104, 105}, {Editor.PistolAmmoInput.Value, Editor.RifleAmmoInput.Value, Editor.SMGAmmoInput.Value,
                     Editor.ShotgunAmmoInput.Value, Editor.ThrownAmmoInput.Value, Editor.SpecialAmmoInput.Value})
        Assert.Equal({1, 2, 3, 4}, {Editor.DPad1ComboBox.SelectedIndex, Editor.DPad2ComboBox.SelectedIndex,
                     Editor.DPad3ComboBox.SelectedIndex, Editor.DPad4ComboBox.SelectedIndex})
        Assert.Equal({"Knife", "Glock", "AK - 47", "Mac - 10", "12 Gauge", "Rpg Launcher", "Molotov"},
                     {Editor.MeleeComboBox.Text, Editor.PistolComboBox.Text, Editor.RifleComboBox.Text, Editor.SMGComboBox.Text,
                      Editor.ShotGunComboBox.Text, Editor.SpecialComboBox.Text, Editor.ThrownComboBox.Text})
        Using Answerer As New DialogAnswerer
            ' The first close shows no message, so the only text collected comes from the second
            ' click.
            Editor.CloseFileButton.PerformClick()
            Assert.False(Editor.MainPanel.Visible)
            Editor.CloseFileButton.PerformClick()
            Assert.Equal({"The file is already closed."}, Answerer.Texts)
        End Using
        Editor.Close()
        File.Delete(Path)
    End Sub

    <Fact>
    Public Sub SaveWritesTheValuesAndOnlyYesPutsThemBack()
        Dim Path As String = MakeSave()
        Dim Before As Byte() = File.ReadAllBytes(Path)
        Dim Editor = OpenFromMainWindow(Path)
        Editor.MoneyInput.Value = 1234
        Editor.MaxMoneyCheckBox.Checked = True
        Editor.InfiniteRespectCheckBox.Checked = False
        Editor.PistolAmmoInput.Value = 300
        Editor.DPad1ComboBox.SelectedIndex = 5
        Editor.MeleeComboBox.SelectedItem = Editor.baseball_batComboItem
        Editor.PistolComboBox.SelectedItem = Editor.magnumComboItem
        ' No must leave the file byte for byte as it was, which the next assertion checks.
        Using New DialogAnswerer(DialogResult.No)
            Editor.SaveFileButton.PerformClick()
        End Using
        Assert.Equal(Before, File.ReadAllBytes(Path))
        Using New DialogAnswerer(DialogResult.Yes)
            Editor.SaveFileButton.PerformClick()
        End Using
        Dim After As Byte() = File.ReadAllBytes(Path)
        ' The Max check box wins over the typed 1234: FF C9 9A 3B, least significant byte first,
        ' is 0x3B9AC9FF, which is 999999999.
        Assert.Equal({&HFF, &HC9, &H9A, &H3B}, After.Skip(&HA20).Take(4).Select(Function(b) CInt(b)))
        ' Unchecking writes F2 at 0x8E9 and zeros through 0x8F1, which clears the 0x19 that was at
        ' 0x8EA.
        Assert.Equal({&HF2, 0, 0, 0, 0, 0, 0, 0, 0}, After.Skip(&H8E9).Take(9).Select(Function(b) CInt(b)))
        ' 300 is 0x012C, so it is written least significant byte first at byte 15 of the first
        ' record: 2C 01.
        Assert.Equal({&H2C, 1}, After.Skip(&H14481 + 15).Take(2).Select(Function(b) CInt(b)))
        Assert.Equal(5, CInt(After(&H1B0B1)))
        ' The weapon codes are written most significant byte first, the same order MakeSave uses:
        ' baseball_bat in the melee slot and magnum in the pistol slot.
        Assert.Equal({&H4A, &H24, &HDD, &HF3}, After.Skip(&H19E63).Take(4).Select(Function(b) CInt(b)))
        Assert.Equal({&H24, &H9, &H5A, &H1C}, After.Skip(&H1A2B3).Take(4).Select(Function(b) CInt(b)))
        Editor.Close()
        File.Delete(Path)
    End Sub

    ''' <summary>
    ''' A D-pad slot past the list stops the load, and Save stops while a box is empty; once all are
    ''' chosen, Save writes the file, which neither stop has left open.
    ''' </summary>
    <Fact>
    Public Sub AfterAFailedLoadAndAFailedSaveTheNextSaveWrites()
        Dim Path As String = MakeSave()
        Dim Data As Byte() = File.ReadAllBytes(Path)
        ' 200 is past the end of the D-pad list, so loading stops partway and leaves the boxes
        ' empty.
        Data(&H1B0B1) = 200
        File.WriteAllBytes(Path, Data)
        Dim Texts As New List(Of String)
        Dim Editor = OpenFromMainWindow(Path, Texts)
        Assert.Equal({"There was a problem loading your Saints Row 1 Xbox 360 Save"}, Texts)
        Using Answerer As New DialogAnswerer
            ' With the boxes still empty, Save gives the error and writes nothing.
            Editor.SaveFileButton.PerformClick()
            Assert.Equal({"A problem has occured in saving the file."}, Answerer.Texts)
        End Using
        For Each Box In {Editor.DPad1ComboBox, Editor.DPad2ComboBox, Editor.DPad3ComboBox, Editor.DPad4ComboBox, Editor.MeleeComboBox, Editor.PistolComboBox,
                         Editor.RifleComboBox, Editor.SMGComboBox, Editor.ShotGunComboBox, Editor.SpecialComboBox, Editor.ThrownComboBox}
            ' Index 2 is valid in every box, so this Save can go through.
            Box.SelectedIndex = 2
        Next
        Using New DialogAnswerer(DialogResult.Yes)
            Editor.SaveFileButton.PerformClick()
        End Using
        Data = File.ReadAllBytes(Path)
        ' Each slot gets the chosen index, which shows that the file could still be written after
        ' both failures.
        Assert.Equal({2, 2, 2, 2}, {CInt(Data(&H1B0B1)), CInt(Data(&H1B0B3)), CInt(Data(&H1B0B5)), CInt(Data(&H1B0B7))})
        Editor.Close()
        File.Delete(Path)
    End Sub

    <Fact>
    Public Sub AnotherHeaderIsInvalidAndLoadsNothing()
        ' Any header other than the default is refused before any value is read, so the panel
        ' stays hidden and the money stays 0.
        Dim Path As String = MakeSave(&H12345678)
        Dim Texts As New List(Of String)
        Dim Editor = OpenFromMainWindow(Path, Texts)
        Assert.Equal({"This file is invalid, sorry."}, Texts)
        Assert.False(Editor.MainPanel.Visible)
        Assert.Equal(0, Editor.MoneyInput.Value)
        Editor.Close()
        File.Delete(Path)
    End Sub

    <Fact>
    Public Sub WeaponCodesAndItemsAreEachOthersInverse()
        ' The form is never shown; only its lists and lookups are used.
        Dim Editor As New SaintsRow1
        For Each Item As DevComponents.Editors.ComboItem In Editor.PistolComboBox.Items
            Dim Code As Byte() = Editor.GetWeaponHexCode(Item.Text)
            ' The two lookups use opposite byte orders, so the code is reversed before it is
            ' looked up; each item must come back as the very same object.
            Array.Reverse(Code)
            Assert.Same(Item, Editor.GetWeaponComboItemInList(Code))
        Next
    End Sub

End Class
