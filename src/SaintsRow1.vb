Option Compare Text
Imports System.IO
Imports System.Text
Imports System.IO.Compression
Imports System.Collections.Generic
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices


Partial Public Class SaintsRow1
    ''' <summary>
    ''' Shared stream handle: LoadSave and the save handler each reopen it on TheFile and read the
    ''' whole file through it.
    ''' </summary>
    Dim FileStream As FileStream
    Public FileFromUSB As Boolean
    Dim TheFile As String = ""
    ''' <summary>
    ''' The save where it was opened from (the device); DoLoadPMU points TheFile at a working copy.
    ''' </summary>
    Dim PMUFile As String = ""
    ''' <summary>
    ''' Set False when the form loads and True once a chosen file's header matches.
    ''' </summary>
    Dim ValidFile As Boolean
    Dim AfterMoney As Integer = 0
    ''' <summary>
    ''' Step counter for the ammo scan in LoadSave: 0 waits for the pistol ID, then 1 rifle, 2 SMG,
    ''' 3 shotgun, 4 thrown, 5 RPG; it advances only when the awaited ID is found and is reset to 0
    ''' at every load.
    ''' </summary>
    Dim AmmoScanStep As Integer

    ''' <summary>
    ''' These strings receive the display texts of the matching combo items from LoadSaintsRowItems
    ''' after each load; being Friend, other code in the assembly can read the names without going
    ''' through the controls.
    ''' </summary>
    Friend hennessy As String
    Friend gin_n_juice As String
    Friend spliff As String
    Friend pipe As String
    Friend blunt As String
    Friend bong As String
    Friend spas_12_late As String
    Friend spas_12 As String
    Friend twelve_gauge As String
    Friend krystal As String
    Friend s40oz As String
    Friend sniper_rifle As String
    Friend m16 As String
    Friend rpg_laser As String
    Friend grenade As String
    Friend rpg_launcher As String
    Friend ak47 As String

    Friend large_softdrink As String
    Friend burgera As String
    Friend chicken_bazooms As String
    Friend the_fist As String

    Friend mac10 As String
    Friend desert_eagle_gold As String
    Friend tec9 As String
    Friend pump_action_shotgun As String
    Friend tec9b As String
    Friend desert_eagle As String
    Friend nightstick As String
    Friend tire_iron As String
    Friend beretta As String
    Friend magnum As String
    Friend glock As String
    Friend pipe_bomb As String
    Friend pimpcane As String
    Friend baseball_bat As String
    Friend knife As String
    Friend molotov As String

    ''' <summary>
    ''' The editing panel stays hidden until a save has been read; the dialog's first filter shows
    ''' only .bin and .xbx files, with an all-files fallback.
    ''' </summary>
    Private Sub SaintsRow1_Load(sender As Object, e As EventArgs) Handles Me.Load
        MainPanel.Hide()
        OpenFileDialog1.Filter = "Select Save Game(*.bin,*.xbx)|*.BIN;*.XBX|All Files(*.*)|*.*"
        ValidFile = False
    End Sub

    ''' <summary>
    ''' Any runtime error in this handler jumps to Err, which exits without showing anything.
    ''' </summary>
    Private Sub OpenFileButton_Click(sender As Object, e As EventArgs) Handles OpenFileButton.Click
        On Error GoTo Err
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim FileToCheck As FileStream
            ' Opened read-only just to probe the header; it is closed before the loaders reopen
            ' the file.
            FileToCheck = IO.File.OpenRead(OpenFileDialog1.FileName)
            Dim FileToCheckData(3) As Byte
            ' Seek origin 0 is SeekOrigin.Begin, so this reads the four bytes at offset &H4D4 and
            ' turns them into a little-endian Int32.
            FileToCheck.Seek(&H4D4, 0)
            FileToCheck.Read(FileToCheckData, 0, &H4)
            Dim FileMagic As Integer = BitConverter.ToInt32(FileToCheckData, 0)

            ' Only a file whose header value equals this constant is loaded; LoadSave and the save
            ' handler repeat the same check on the full file data.
            If FileMagic.Equals(&H58398201) Then
                ValidFile = True

                Dim Reading As String = "Please wait while the game is loaded..."
                Dim readingfinishnot As String = "Save game loaded"

                ' A path containing @Game is treated as a save inside a device folder, and its two
                ' parent folder names are shown in the backup prompt.
                If OpenFileDialog1.FileName.Contains("@Game") Then
                    ' Example: for a directory ending in \Content0001\Slot1, FileSlot is "Slot1"
                    ' minus its last character, "Slot", and SaveFolder is the last three
                    ' characters of "Content0001", "001". A folder name too short for Remove or
                    ' Substring throws, and control goes silently to Err.
                    Dim FilePath() As String = IO.Path.GetDirectoryName(OpenFileDialog1.FileName).Split("\")
                    Dim FileSlotWrong As String = FilePath(FilePath.Length - 1)
                    Dim FileSlot As String = FileSlotWrong.Remove(FileSlotWrong.Length - 1)

                    Dim SaveArray As String = FilePath(FilePath.Length - 2)
                    Dim SaveFolder As String = SaveArray.Substring(SaveArray.Length - 3)

                    Dim Message As String = String.Format("Converting : Saints Row" & ControlChars.NewLine & "Save Slot ID : " & FileSlot & ControlChars.NewLine & "Save Slot Name : " & SaveFolder & "Have you backed up your save slot ?")
                    ' OK swaps the file name for the @Game file in the same directory; Cancel
                    ' still loads the file that was chosen.
                    Dim LoadQuestion As DialogResult = MessageBox.Show(Message, "Xbox Tools", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

                    If LoadQuestion = Windows.Forms.DialogResult.OK Then
                        ' This redirected name becomes TheFile below, so both loading and saving
                        ' then use the @Game file.
                        OpenFileDialog1.FileName = IO.Path.GetDirectoryName(OpenFileDialog1.FileName) & "\@Game"
                    End If
                End If

                ' The panel stays disabled through all the loaders and is shown and re-enabled
                ' only after LoadInfo returns.
                MainPanel.Enabled = False
                Bar1.Text = Reading
                ' TheFile must be set before LoadSave, which opens that path rather than the
                ' dialog's.
                TheFile = OpenFileDialog1.FileName
                FileToCheck.Close()
                ' Order matters: DoLoadPMU runs first, LoadSave then fills the controls from the
                ' file, and only after that can LoadInfo read the combo texts LoadSave selected.
                DoLoadPMU()

                LoadSave()
                Bar1.Text = "Loading the game..."
                LoadInfo()

                MainPanel.Show()
                MainPanel.Enabled = True
                Bar1.Text = readingfinishnot
            Else
                ' A header mismatch shows this message and then leaves through Err like any other
                ' failure.
                Dim Msg As String = "This file is invalid, sorry."
                FileToCheck.Close()
                MsgBox(Msg, , "XT")
                GoTo Err
            End If
        End If

        Exit Sub
Err:
        Exit Sub

    End Sub
    ''' <summary>
    ''' Reads the whole file into memory and fills the money, respect, ammo, quick-select and weapon
    ''' controls from fixed offsets. An error jumps to Err, which shows a message, and every control
    ''' not yet reached keeps its previous value.
    ''' </summary>
    Public Sub LoadSave()
        On Error GoTo Err
        FileStream = IO.File.OpenRead(TheFile)
        ' Resetting the counter makes a second load start the ammo scan from the pistol step
        ' again.
        AfterMoney = 0
        AmmoScanStep = 0

        ' The stream length is narrowed to Integer and the buffer sized to it exactly; the code
        ' relies on one Read call returning the whole file.
        Dim fileLength As Integer = FileStream.Length
        Dim Filedata(fileLength - 1) As Byte
        FileStream.Read(Filedata, 0, fileLength)

        Dim Magic(&H3) As Byte
        ' The header is checked again because LoadSave is Public and reads the file on its own; on
        ' a mismatch it shows an error and returns without filling any control.
        Array.Copy(Filedata, &H4D4, Magic, &H0, &H4)
        Dim payloadmagic As Integer = BitConverter.ToInt32(Magic, 0)

        If payloadmagic = &H58398201 Then
            Dim Money(&H4) As Byte
            ' Money is four bytes read as a little-endian Int32; bytes 40 42 0F 00, for example,
            ' give 1000000.
            Array.Copy(Filedata, &HA20, Money, &H0, &H4)
            MoneyInput.Value = BitConverter.ToInt32(Money, 0)

            Dim Respect(&H3) As Byte
            Array.Copy(Filedata, &H8EA, Respect, &H0, &H4)
            ' The respect box is ticked only when the first byte at &H8EA is &H19, as Save's
            ' infinite-respect pattern leaves it; any other value clears it.
            If Respect(0) = &H19 Then
                InfiniteRespectCheckBox.Checked = True
            Else
                InfiniteRespectCheckBox.Checked = False
            End If

            ' Walks fixed 68-byte records starting at &H14481. The last start visited is &H1A311,
            ' because one more step of &H44 would pass &H1A32D, so 357 records are examined.
            For i = &H14481 To &H1A32D Step &H44 'Loop thru for ammo
                If AmmoScanStep.Equals(&H10) Then
                    Exit For
                End If
                Dim Is0(&H1) As Byte
                Array.Copy(Filedata, i, Is0, 0, &H1)
                ' A record whose first byte is zero counts as empty here; the save loop skips a
                ' record only when its first two bytes are both zero.
                If Is0(0).Equals(&H0) Then
                    'dont check
                Else
                    Dim idBytes(&H3) As Byte
                    Dim AmmoData(-1) As Byte
                    Dim finalBuffer(&H3) As Byte
                    ' The four ID bytes at record offset 2 are stored most-significant first, so
                    ' they are reversed before reading. Bytes 00 00 00 87 become 87 00 00 00, and
                    ' BitConverter reads &H87. AmmoData is padded to eight bytes, but only its
                    ' first four reach finalBuffer.
                    Array.Copy(Filedata, i + 2, idBytes, &H0, &H4)
                    Array.Resize(AmmoData, &H8)
                    Array.Reverse(idBytes)
                    Array.Copy(idBytes, &H0, AmmoData, &H0, &H4)
                    ' Each branch matches only the ID awaited at the current step. Ammo records
                    ' must therefore appear in the order pistol, rifle, SMG, shotgun, thrown, RPG;
                    ' a record that arrives before its step, or after its step has passed, is not
                    ' shown in the form.
                    If AmmoScanStep.Equals(&H0) Then
                        'check pistol is available
                        Array.Copy(AmmoData, 0, finalBuffer, &H0, &H4)
                        Dim ammoId As Integer = BitConverter.ToInt32(finalBuffer, 0)
                        If ammoId.Equals(&H87) Then
                            ' The count is a 16-bit little-endian value at record offset 15.
                            ' ToInt16 reads only the first two bytes of finalBuffer, so 2C 01
                            ' gives 300, and stored values above 32767 appear negative.
                            Array.Copy(Filedata, i + 15, finalBuffer, &H0, &H2)
                            Dim WeaponAmmo As Integer = BitConverter.ToInt16(finalBuffer, 0)
                            PistolAmmoInput.Value = WeaponAmmo
                            AmmoScanStep = AmmoScanStep + 1
                            ' The count bytes are zeroed only in the in-memory copy; LoadSave
                            ' never writes Filedata back, so the file keeps its counts.
                            Dim di() As Byte = {0, 0}
                            Array.Copy(di, 0, Filedata, i + 15, 2)
                        Else

                        End If

                    ElseIf AmmoScanStep.Equals(&H1) Then
                        Array.Copy(AmmoData, 0, finalBuffer, &H0, &H4)
                        Dim ammoId As Integer = BitConverter.ToInt32(finalBuffer, 0)
                        'check rifle is available
                        If ammoId.Equals(&H8A) Then
                            Array.Copy(Filedata, i + 15, finalBuffer, 0, &H2)
                            Dim WeaponAmmo As Integer = BitConverter.ToInt16(finalBuffer, 0)
                            RifleAmmoInput.Value = WeaponAmmo
                            AmmoScanStep = AmmoScanStep + 1
                            Dim di() As Byte = {0, 0}
                            Array.Copy(di, 0, Filedata, i + 15, 2)
                        Else

                        End If
                    ElseIf AmmoScanStep.Equals(&H2) Then
                        Array.Copy(AmmoData, 0, finalBuffer, &H0, &H4)
                        Dim ammoId As Integer = BitConverter.ToInt32(finalBuffer, 0)
                        'check SMG is available
                        If ammoId.Equals(&H8C) Then
                            Array.Copy(Filedata, i + 15, finalBuffer, 0, &H2)
                            Dim WeaponAmmo As Integer = BitConverter.ToInt16(finalBuffer, 0)
                            SMGAmmoInput.Value = WeaponAmmo
                            AmmoScanStep = AmmoScanStep + 1
                            Dim di() As Byte = {0, 0}
                            Array.Copy(di, 0, Filedata, i + 15, 2)
                        Else

                        End If
                    ElseIf AmmoScanStep.Equals(&H3) Then
                        Array.Copy(AmmoData, 0, finalBuffer, &H0, &H4)
                        Dim ammoId As Integer = BitConverter.ToInt32(finalBuffer, 0)
                        'check shotgun is available
                        If ammoId.Equals(&H8E) Then
                            Array.Copy(Filedata, i + 15, finalBuffer, 0, &H2)
                            Dim WeaponAmmo As Integer = BitConverter.ToInt16(finalBuffer, 0)
                            ShotgunAmmoInput.Value = WeaponAmmo
                            AmmoScanStep = AmmoScanStep + 1
                            Dim di() As Byte = {0, 0}
                            Array.Copy(di, 0, Filedata, i + 15, 2)
                        Else

                        End If
                    ElseIf AmmoScanStep.Equals(&H4) Then
                        Array.Copy(AmmoData, 0, finalBuffer, &H0, &H4)
                        Dim ammoId As Integer = BitConverter.ToInt32(finalBuffer, 0)
                        'check thrown is available
                        If ammoId.Equals(&H8F) Then
                            Array.Copy(Filedata, i + 15, finalBuffer, 0, &H2)
                            Dim WeaponAmmo As Integer = BitConverter.ToInt16(finalBuffer, 0)
                            ThrownAmmoInput.Value = WeaponAmmo
                            AmmoScanStep = AmmoScanStep + 1
                            Dim di() As Byte = {0, 0}
                            Array.Copy(di, 0, Filedata, i + 15, 2)
                        Else

                        End If
                    ElseIf AmmoScanStep.Equals(&H5) Then
                        Array.Copy(AmmoData, 0, finalBuffer, &H0, &H4)
                        Dim ammoId As Integer = BitConverter.ToInt32(finalBuffer, 0)
                        'check RPG is available
                        If ammoId.Equals(&H92) Then
                            Array.Copy(Filedata, i + 15, finalBuffer, 0, &H2)
                            Dim WeaponAmmo As Integer = BitConverter.ToInt16(finalBuffer, 0)
                            SpecialAmmoInput.Value = WeaponAmmo
                            AmmoScanStep = AmmoScanStep + 1
                            Dim di() As Byte = {0, 0}
                            Array.Copy(di, 0, Filedata, i + 15, 2)
                        Else

                        End If
                    Else

                    End If
                End If
            Next

            'DPad
            Dim ba(&H1) As Byte
            ' Each quick-select slot is a single byte used directly as the combo index. A byte at
            ' or past the item count throws and sends control to Err, so the slots and weapons
            ' after it stay unfilled.
            Array.Copy(Filedata, &H1B0B1, ba, 0, &H1)
            DPad1ComboBox.SelectedIndex = ba(0)
            Dim bb(&H1) As Byte
            Array.Copy(Filedata, &H1B0B3, bb, 0, &H1)
            DPad2ComboBox.SelectedIndex = bb(0)
            Dim bc(&H1) As Byte
            Array.Copy(Filedata, &H1B0B5, bc, 0, &H1)
            DPad3ComboBox.SelectedIndex = bc(0)
            Dim bd(&H1) As Byte
            Array.Copy(Filedata, &H1B0B7, bd, 0, &H1)
            DPad4ComboBox.SelectedIndex = bd(0)

            'Melee
            Dim be(&H3) As Byte
            ' Each equipped weapon is four bytes stored most-significant first; they are reversed
            ' before GetWeaponComboItemInList looks them up. When IndexOf finds no such item it
            ' returns -1, and setting SelectedIndex to -1 clears the box.
            Array.Copy(Filedata, &H19E63, be, 0, &H4)
            Array.Reverse(be)
            MeleeComboBox.SelectedIndex = PistolComboBox.Items.IndexOf(GetWeaponComboItemInList(be))


            'Pistol
            Dim bb2(&H3) As Byte
            Array.Copy(Filedata, &H1A2B3, bb2, 0, &H4)
            Array.Reverse(bb2)
            PistolComboBox.SelectedIndex = PistolComboBox.Items.IndexOf(GetWeaponComboItemInList(bb2))

            'Rifle
            Dim bc2(&H3) As Byte
            Array.Copy(Filedata, &H1A2DB, bc2, 0, &H4)
            Array.Reverse(bc2)
            RifleComboBox.SelectedIndex = PistolComboBox.Items.IndexOf(GetWeaponComboItemInList(bc2))

            'SMG
            Dim bd2(&H3) As Byte
            Array.Copy(Filedata, &H1A2DF, bd2, 0, &H4)
            Array.Reverse(bd2)
            SMGComboBox.SelectedIndex = PistolComboBox.Items.IndexOf(GetWeaponComboItemInList(bd2))

            'Shotgun
            Dim be2(&H3) As Byte
            Array.Copy(Filedata, &H1A2E3, be2, 0, &H4)
            Array.Reverse(be2)
            ShotGunComboBox.SelectedIndex = PistolComboBox.Items.IndexOf(GetWeaponComboItemInList(be2))

            'Special
            Dim bf(&H3) As Byte
            Array.Copy(Filedata, &H1A2E7, bf, 0, &H4)
            Array.Reverse(bf)
            SpecialComboBox.SelectedIndex = PistolComboBox.Items.IndexOf(GetWeaponComboItemInList(bf))

            'Thrown
            Dim bg(&H3) As Byte
            Array.Copy(Filedata, &H1A2EB, bg, 0, &H4)
            Array.Reverse(bg)
            ThrownComboBox.SelectedIndex = PistolComboBox.Items.IndexOf(GetWeaponComboItemInList(bg))

        Else
            FileStream.Close()
            MessageBox.Show("This file is invalid or corrupt, sorry.", "XT", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        FileStream.Close()
        FileStream.Dispose()
        Exit Sub
Err:
        FileStream?.Close()
        MessageBox.Show("There was a problem loading your Saints Row 1 Xbox 360 Save", "Xbox Tools", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Rereads the file, patches money, respect, ammo, quick-select and weapon bytes in memory,
    ''' writes the whole buffer back over TheFile, then offers DoSavePMU. Any runtime error jumps to
    ''' Err and shows a message; the file on disk is untouched unless the error comes after the
    ''' write has begun.
    ''' </summary>
    Private Sub SaveFileButton_Click(sender As Object, e As EventArgs) Handles SaveFileButton.Click
        On Error GoTo Err
        Bar1.Text = "Saving the game..."

        ' Starting from the current file contents keeps every byte the editor does not manage,
        ' since only the patched ranges differ from what is written back.
        FileStream = IO.File.OpenRead(TheFile)

        Dim FileLength As Integer = FileStream.Length
        Dim FileData(FileLength - 1) As Byte
        FileStream.Read(FileData, 0, FileLength)

        Dim Magic(&H3) As Byte
        Array.Copy(FileData, &H4D4, Magic, 0, &H4)
        Dim PayloadMagic As Integer = BitConverter.ToInt32(Magic, 0)

        If PayloadMagic = &H58398201 Then
            Dim Money As Integer = MoneyInput.Value
            Dim IMoney As Byte() = BitConverter.GetBytes(Money)
            Array.Copy(IMoney, 0, FileData, &HA20, 4)

            ' The max-money value is written after the input value to the same four bytes, so it
            ' always wins when ticked; 999999999 is stored as FF C9 9A 3B.
            If MaxMoneyCheckBox.Checked = True Then
                Dim Money2 As Integer = 999999999
                Dim IMoney2 As Byte() = BitConverter.GetBytes(Money2)
                Array.Copy(IMoney2, 0, FileData, &HA20, 4)
            End If

            ' Both branches write nine bytes from &H8E9, so this range is always replaced by one
            ' of two fixed patterns, whatever it held before.
            If InfiniteRespectCheckBox.Checked = True Then
                Dim HexSet() As Byte = {&H77, &H19, &H4, &H8, &H83, 0, 0, 0, 0}
                Array.Copy(HexSet, 0, FileData, &H8E9, 9)
            Else
                Dim HexSet() As Byte = {&HF2, &H0, &H0, &H0, 0, 0, 0, 0, 0}
                Array.Copy(HexSet, 0, FileData, &H8E9, 9)
            End If

            ' The six counts are read once, before the scan, so every matching record receives the
            ' same value for its type.
            Dim pistolAmmo As Integer = PistolAmmoInput.Value
            Dim rifleAmmo As Integer = RifleAmmoInput.Value
            Dim smgAmmo As Integer = SMGAmmoInput.Value
            Dim shotgunAmmo As Integer = ShotgunAmmoInput.Value
            Dim thrownAmmo As Integer = ThrownAmmoInput.Value
            Dim rpgAmmo As Integer = SpecialAmmoInput.Value

            'Find Ammos
            Dim idBytes(0 To &H3) As Byte
            Dim paddedIdBytes(-1) As Byte
            Dim countBytes(-1) As Byte

            Dim ammoCount As Integer = 0
            Dim idBuffer(0 To &H3) As Byte

            ' This is the same 68-byte record walk as in LoadSave, but without the step order.
            ' Every non-empty record whose ID matches one of the six is patched, so duplicate
            ' records of one type all get the same count.
            For i = &H14481 To &H1A32D Step &H44

                Dim Is0(0 To &H1) As Byte
                Array.Copy(FileData, i, Is0, &H0, &H2)
                If Is0(0).Equals(&H0) And Is0(1).Equals(&H0) Then
                    'dont read
                Else
                    ' Each record starts from freshly zeroed buffers and a zero count.
                    idBuffer = New Byte(0 To &H3) {}
                    idBytes = New Byte(0 To &H3) {}
                    paddedIdBytes = New Byte(-1) {}
                    countBytes = New Byte(-1) {}
                    ammoCount = 0


                    ' The ID is decoded exactly as in LoadSave: the four bytes at record offset 2
                    ' are reversed and read as an Int32.
                    Array.Copy(FileData, i + 2, idBytes, 0, &H4)
                    Array.Resize(paddedIdBytes, &H8)
                    Array.Reverse(idBytes)
                    Array.Copy(idBytes, &H0, paddedIdBytes, &H0, &H4)
                    Array.Copy(paddedIdBytes, &H0, idBuffer, &H0, &H4)

                    Dim ammoID As Integer = BitConverter.ToInt32(idBuffer, 0)

                    If ammoID.Equals(&H87) Then
                        'pistol
                        ammoCount = pistolAmmo
                        ' GetBytes returns four little-endian bytes, and only the low two are
                        ' copied to offset 15, so counts wrap at 65536. For example, 70000
                        ' (&H11170) is written as 70 11 and reads back as 4464.
                        countBytes = System.BitConverter.GetBytes(ammoCount)
                        Array.Copy(countBytes, 0, FileData, i + 15, 2)
                    ElseIf ammoID.Equals(&H8A) Then
                        'rifle
                        ammoCount = rifleAmmo
                        countBytes = System.BitConverter.GetBytes(ammoCount)
                        Array.Copy(countBytes, 0, FileData, i + 15, 2)
                    ElseIf ammoID.Equals(&H8C) Then
                        'smg
                        ammoCount = smgAmmo
                        countBytes = System.BitConverter.GetBytes(ammoCount)
                        Array.Copy(countBytes, 0, FileData, i + 15, 2)
                    ElseIf ammoID.Equals(&H8E) Then
                        'shotgun
                        ammoCount = shotgunAmmo
                        countBytes = System.BitConverter.GetBytes(ammoCount)
                        Array.Copy(countBytes, 0, FileData, i + 15, 2)
                    ElseIf ammoID.Equals(&H8F) Then
                        'thrown
                        ammoCount = thrownAmmo
                        countBytes = System.BitConverter.GetBytes(ammoCount)
                        Array.Copy(countBytes, 0, FileData, i + 15, 2)
                    ElseIf ammoID.Equals(&H92) Then
                        'RPG
                        ammoCount = rpgAmmo
                        countBytes = System.BitConverter.GetBytes(ammoCount)
                        Array.Copy(countBytes, 0, FileData, i + 15, 2)
                    Else

                    End If
                End If
            Next

            'Dpad
            Dim DPad() As Byte = {DPad1ComboBox.SelectedIndex}
            ' Each slot's selected index is narrowed to one byte. An empty selection (-1) or an
            ' index above 255 overflows and jumps to Err before anything reaches the disk.
            Array.Copy(DPad, 0, FileData, &H1B0B1, 1)
            Dim DPad2() As Byte = {DPad2ComboBox.SelectedIndex}
            Array.Copy(DPad2, 0, FileData, &H1B0B3, 1)
            Dim DPad3() As Byte = {DPad3ComboBox.SelectedIndex}
            Array.Copy(DPad3, 0, FileData, &H1B0B5, 1)
            Dim DPad4() As Byte = {DPad4ComboBox.SelectedIndex}
            Array.Copy(DPad4, 0, FileData, &H1B0B7, 1)

            'Melee
            Dim Melee() As Byte = GetWeaponHexCode(MeleeComboBox.SelectedItem.Text)
            ' GetWeaponHexCode maps the selected item's text to bytes, and the first four are
            ' copied, as returned, to the offset LoadSave reads for that box. A box with no
            ' selection leaves SelectedItem as Nothing, and reading its Text sends control to Err.
            Array.Copy(Melee, 0, FileData, &H19E63, 4)
            'Pistol
            Dim Pistol() As Byte = GetWeaponHexCode(PistolComboBox.SelectedItem.Text)
            Array.Copy(Pistol, 0, FileData, &H1A2B3, 4)
            'Rifle
            Dim Rifle() As Byte = GetWeaponHexCode(RifleComboBox.SelectedItem.Text)
            Array.Copy(Rifle, 0, FileData, &H1A2DB, 4)
            'ShotGun
            Dim Shotgun() As Byte = GetWeaponHexCode(ShotGunComboBox.SelectedItem.Text)
            Array.Copy(Shotgun, 0, FileData, &H1A2E3, 4)
            'SMG
            Dim SMG() As Byte = GetWeaponHexCode(SMGComboBox.SelectedItem.Text)
            Array.Copy(SMG, 0, FileData, &H1A2DF, 4)
            'Special
            Dim Special() As Byte = GetWeaponHexCode(SpecialComboBox.SelectedItem.Text)
            Array.Copy(Special, 0, FileData, &H1A2E7, 4)
            'Thrown
            Dim Thrown() As Byte = GetWeaponHexCode(ThrownComboBox.SelectedItem.Text)
            Array.Copy(Thrown, 0, FileData, &H1A2EB, 4)

            ' The read stream is closed before the same path is opened for writing.
            FileStream.Close()

            ' OpenWrite writes from the start without truncating. Because FileData holds the whole
            ' original file, the size stays the same and every byte is replaced.
            Dim fstr As IO.FileStream = IO.File.OpenWrite(TheFile)
            fstr.Write(FileData, 0, FileData.Length)
            fstr.Flush()
            fstr.Close()

            ' Yes calls DoSavePMU and then confirms. No exits at once, so the status bar keeps
            ' "Saving the game..." and never shows "Finished Saving."
            Dim fss As DialogResult = MessageBox.Show("Your save game was successfully saved, " & ControlChars.NewLine & "Do you want to Load it back to the device?", "XT",
                             MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation,
                             MessageBoxDefaultButton.Button1)

            If fss = Windows.Forms.DialogResult.Yes Then
                DoSavePMU()
                MsgBox("Your save game was successfully saved.", , "XT")
            Else
                Exit Sub
            End If
            Bar1.Text = "Finished Saving."
        Else
            ' On a header mismatch, nothing is written.
            FileStream.Close()
            MessageBox.Show("This file is invalid or corrupt, sorry.", "XT", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Exit Sub
Err:
        FileStream?.Close()
        MessageBox.Show("A problem has occured in saving the file.", "Infinity", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Closing only hides the panel; TheFile and every control value are kept, and
    ''' MainPanel.Visible alone decides whether a file counts as open.
    ''' </summary>
    Private Sub CloseFileButton_Click(sender As Object, e As EventArgs) Handles CloseFileButton.Click
        Try
            If MainPanel.Visible Then
                MainPanel.Hide()
                Bar1.Text = "The file has now been closed."
            Else
                MsgBox("The file is already closed.", , "XT")
            End If
        Catch ex As Exception
            MsgBox("A problem has occured when closing the file." _
                                & ControlChars.NewLine & "Here is the error log" & ControlChars.NewLine & ex.Message, , "XT")
        End Try
    End Sub
    Private Sub PackageExplorerButton_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Must run after LoadSave, because LoadWeaponInfo reads the combo texts that LoadSave
    ''' selected.
    ''' </summary>
    Public Sub LoadInfo()
        LoadWeaponInfo()
        LoadSaintsRowItems()
    End Sub
    ''' <summary>
    ''' Enables or disables each max-ammo box from its weapon box's selected text. Under Option
    ''' Compare Text these Select Case matches ignore case. Any text a block does not list,
    ''' including an empty selection, leaves that box's Enabled unchanged; only the first block,
    ''' which has Case Else, always sets its box. Any exception is caught and shown with its
    ''' message.
    ''' </summary>
    Sub LoadWeaponInfo()
        Try
            Select Case MeleeComboBox.Text
                Case "Baseball Bat"
                    MaxAmmoSpecialCheckBox.Enabled = False
                Case "Knife"
                    MaxAmmoSpecialCheckBox.Enabled = False

                Case Else
                    MaxAmmoSpecialCheckBox.Enabled = True
            End Select
            Select Case PistolComboBox.Text
                Case "Mac - 10"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Desert Eagle Gold"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Tec - 9"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Pump Action Shotgun"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Tec - 9b"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Desert Eagle"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Nightstick"
                    MaxAmmoPistolCheckBox.Enabled = False
                Case "Tire Iron"
                    MaxAmmoPistolCheckBox.Enabled = False
                Case "Beretta"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Magnum"
                    MaxAmmoPistolCheckBox.Enabled = True
                Case "Glock"
                    MaxAmmoPistolCheckBox.Enabled = True
            End Select
            Select Case RifleComboBox.Text
                Case "Sniper Rifle"
                    MaxAmmoRifleCheckBox.Enabled = True
                Case "M16"
                    MaxAmmoRifleCheckBox.Enabled = True
                Case "Rpg Laser"
                    MaxAmmoRifleCheckBox.Enabled = True
                Case "Grenade"
                    MaxAmmoRifleCheckBox.Enabled = True
                Case "Rpg Launcher"
                    MaxAmmoRifleCheckBox.Enabled = True
                Case "AK - 47"
                    MaxAmmoRifleCheckBox.Enabled = True
            End Select
            Select Case SMGComboBox.Text
                Case "Mac - 10"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Desert Eagle Gold"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Tec - 9"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Pump Action Shotgun"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Tec - 9b"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Desert Eagle"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Nightstick"
                    MaxAmmoSMGCheckBox.Enabled = False
                Case "Tire Iron"
                    MaxAmmoSMGCheckBox.Enabled = False
                Case "Beretta"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Magnum"
                    MaxAmmoSMGCheckBox.Enabled = True
                Case "Glock"
                    MaxAmmoSMGCheckBox.Enabled = True
            End Select
            Select Case ShotGunComboBox.Text
                Case "Pipe Bomb"
                    MaxAmmoShotgunCheckBox.Enabled = True
                Case "12.7mm Pump - Action"
                    MaxAmmoShotgunCheckBox.Enabled = True
                Case "12 Gauge"
                    MaxAmmoShotgunCheckBox.Enabled = True
            End Select
            Select Case ThrownComboBox.Text
                Case "Molotov"
                    MaxAmmoThrownCheckBox.Enabled = True
                Case "Grenade"
                    MaxAmmoThrownCheckBox.Enabled = True
            End Select

        Catch ex As Exception
            MsgBox("Here is the error log" & ControlChars.NewLine & ex.Message, , "XT")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the display text of one combo item per weapon or consumable into the Friend fields.
    ''' Where several boxes carry the same item, the text is taken from the first-numbered copy.
    ''' </summary>
    Sub LoadSaintsRowItems()
        hennessy = hennessyComboItem1.Text
        gin_n_juice = gin_n_juiceComboItem1.Text
        spliff = spliffComboItem1.Text
        pipe = pipeComboItem1.Text
        blunt = bluntComboItem1.Text
        bong = bongComboItem1.Text
        spas_12_late = spas12bComboItem.Text
        spas_12 = spas12ComboItem.Text
        twelve_gauge = twelve_gaugeComboItem.Text
        krystal = krystalComboItem1.Text
        s40oz = ComboItem40oz1.Text
        sniper_rifle = sniper_rifleComboItem.Text
        m16 = m16ComboItem.Text
        rpg_laser = rpg_laserComboItem.Text
        grenade = grenadeComboItem.Text
        rpg_launcher = rpg_launcherComboItem.Text
        ak47 = ak47ComboItem.Text

        large_softdrink = large_softdrinkComboItem1.Text
        burgera = burgeraComboItem1.Text
        chicken_bazooms = chicken_bazoomsComboItem1.Text
        the_fist = the_fistComboItem1.Text

        mac10 = mac10ComboItem.Text
        desert_eagle_gold = desert_eagle_goldComboItem.Text
        tec9 = tec9ComboItem.Text
        pump_action_shotgun = pump_action_shotgunComboItem.Text
        tec9b = tec9bComboItem.Text
        desert_eagle = desert_eagleComboItem.Text
        nightstick = nightstickComboItem.Text
        tire_iron = tire_ironComboItem.Text
        beretta = berettaComboItem.Text
        magnum = magnumComboItem.Text
        glock = glockComboItem.Text
        pipe_bomb = pipe_bombComboItem.Text
        pimpcane = pimpcaneComboItem.Text
        baseball_bat = baseball_batComboItem.Text
        knife = knifeComboItem.Text
        molotov = molotovComboItem.Text
    End Sub

    ''' <summary>
    ''' Copies the save from where it was opened to a working copy and points TheFile at that copy,
    ''' so that Save edits the copy and the opened file changes only through DoSavePMU.
    ''' </summary>
    Sub DoLoadPMU()
        PMUFile = TheFile
        TheFile = IO.Path.GetTempFileName()
        IO.File.Copy(PMUFile, TheFile, True)
    End Sub
    ''' <summary>
    ''' Puts the saved working copy back in place of the file it was opened from.
    ''' </summary>
    Sub DoSavePMU()
        IO.File.Copy(TheFile, PMUFile, True)
    End Sub
    ''' <summary>
    ''' The weapon item of PistolComboBox whose code is this one, the code being given least-significant
    ''' byte first as LoadSave hands it over; Nothing when no item has it.
    ''' </summary>
    Function GetWeaponComboItemInList(ByVal Code As Byte()) As DevComponents.Editors.ComboItem
        For Each Item As DevComponents.Editors.ComboItem In PistolComboBox.Items
            Dim ItemCode As Byte() = GetWeaponHexCode(Item.Text)
            Array.Reverse(ItemCode)
            If BitConverter.ToUInt32(ItemCode, 0) = BitConverter.ToUInt32(Code, 0) Then
                Return Item
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' The code of the weapon item with this text: the SCRC32 checksum of the game's name for it (the
    ''' field LoadSaintsRowItems puts the text under), most-significant byte first, the order the save
    ''' holds it in.
    ''' </summary>
    Function GetWeaponHexCode(ByVal WeaponText As String) As Byte()
        LoadSaintsRowItems()
        Dim Name As String = ""
        Select Case WeaponText
            Case baseball_bat
                Name = "baseball_bat"
            Case knife
                Name = "knife"
            Case pimpcane
                Name = "pimpcane"
            Case mac10
                Name = "mac10"
            Case desert_eagle_gold
                Name = "desert_eagle_gold"
            Case tec9
                Name = "tec9"
            Case pump_action_shotgun
                Name = "pump_action_shotgun"
            Case tec9b
                Name = "tec9b"
            Case desert_eagle
                Name = "desert_eagle"
            Case nightstick
                Name = "nightstick"
            Case tire_iron
                Name = "tire_iron"
            Case beretta
                Name = "beretta"
            Case magnum
                Name = "magnum"
            Case glock
                Name = "glock"
            Case sniper_rifle
                Name = "sniper_rifle"
            Case m16
                Name = "m16"
            Case rpg_laser
                Name = "rpg_laser"
            Case grenade
                Name = "grenade"
            Case rpg_launcher
                Name = "rpg_launcher"
            Case ak47
                Name = "ak47"
            Case pipe_bomb
                Name = "pipe_bomb"
            Case spas_12
                Name = "spas_12"
            Case spas_12_late
                Name = "spas_12_late"
            Case twelve_gauge
                Name = "twelve_gauge"
            Case molotov
                Name = "molotov"
        End Select
        Dim Code As Byte() = BitConverter.GetBytes(SCRC32.Checksum(Name))
        Array.Reverse(Code)
        Return Code
    End Function

End Class
