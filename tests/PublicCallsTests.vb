Option Compare Text
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The public calls of the Gears of War 2, Saints Row The Third and Modern
''' Warfare 3 records.
''' </summary>
Public Class PublicCallsTests

    ''' <summary>
    ''' Every field holds a distinct small value, so that each can be found in the bytes Expected
    ''' lists.
    ''' </summary>
    Private Shared Function OneCheckpointSave() As GearsofWar2.GOW2SaveData
        Dim Gun As New GearsofWar2.PlayerGun With {.GunName = "Lancer", .Ammo = 5, .BetweenAmmoAndIsSelected = {9}, .IsSelected = True}
        Dim Part As New GearsofWar2.Parts With {.AIorPlayer = GearsofWar2.PlayerType.AI, .HeaderOneData = {1}, .HeaderTwoData = {2, 3},
            .PlayerBlockStart = 100, .PlayerBlockEnd = 102, .PlayerBlockData = {4, 5}, .PlayerStartData = {6}}
        Dim Player As New GearsofWar2.Player With {.Part = Part, .BetweenNameAndLocation = {7}, .BetweenLocationAndGuns = {8},
            .EndOfPlayerBlock = {&HEE}, .X = 1.0F, .Y = 2.0F, .Z = 3.0F, .Gun1 = Gun}
        Dim Checkpoint As New GearsofWar2.Checkpoint With {.FirstPartOfFile = {&HAA}, .EndOfFile = {&HBB},
            .Players = New List(Of GearsofWar2.Player) From {Player}}
        Return New GearsofWar2.GOW2SaveData With {.Checkpoints = New List(Of GearsofWar2.Checkpoint) From {Checkpoint}}
    End Function

    Private Shared Function Expected() As Byte()
        Dim Bytes As New List(Of Byte) From {&HAA, 0, 0, 0, 1}
        Bytes.AddRange({0, 0, 0, 1, 0, 0, 0, 1, 1, 0, 0, 0, 2, 2, 3})
        Bytes.AddRange({0, 0, 0, 0, 0, 0, 0, 2, 4, 5, 0, 0, 0, 1, 6, 7})
        ' X, Y and Z are 1.0, 2.0 and 3.0 as big-endian singles, 3F800000, 40000000 and 40400000,
        ' followed by BetweenLocationAndGuns, 8.
        Bytes.AddRange({&H3F, &H80, 0, 0, &H40, 0, 0, 0, &H40, &H40, 0, 0, 8})
        ' 12 is the byte length of "Lancer" in UTF-16: 6 characters × 2.
        Bytes.AddRange({0, 0, 0, 12})
        Bytes.AddRange(System.Text.Encoding.BigEndianUnicode.GetBytes("Lancer"))
        ' Ammo 5 is written as four bytes, then BetweenAmmoAndIsSelected 9, IsSelected True as 1,
        ' EndOfPlayerBlock EE and EndOfFile BB.
        Bytes.AddRange({0, 0, 0, 5, 9, 1, &HEE, &HBB})
        Return Bytes.ToArray
    End Function

    <Fact>
    Public Sub GearsOfWar2SameSaveComparesTheWrittenCheckpoints()
        Dim Save = OneCheckpointSave()
        Save.SaveData = Expected()
        ' When the path differs from FilePath, the comparison is made against SaveData; clearing
        ' its first byte, AA, is enough to make it differ.
        Assert.True(Save("other path"))
        Save.SaveData(0) = 0
        Assert.False(Save("other path"))
    End Sub

    <Fact>
    Public Sub GearsOfWar2SameSaveReadsItsOwnFileFromDisk()
        Dim Path As String = IO.Path.GetTempFileName
        IO.File.WriteAllBytes(Path, {1, 2, 3, 4, 5})
        Dim Save = OneCheckpointSave()
        Save.FilePath = Path
        Save.SaveData = {1, 2, 3}
        ' Any message box the comparison opens is answered, so the call cannot block the test.
        Using New DialogAnswerer
            ' Here the path is FilePath itself: {1, 2, 3} is counted the same as the five bytes on
            ' disk, and {1, 2, 4} is not.
            Assert.True(Save(Path))
            Save.SaveData = {1, 2, 4}
            Assert.False(Save(Path))
        End Using
        IO.File.Delete(Path)
    End Sub

    <Fact>
    Public Sub SaintsRowTheThirdCheatGivesItsNumberAndNames()
        Dim Cheat As New SaintsRow3.SR3Cheat(SaintsRow3.SR3Cheat.GamePlayCheatsIDs.InfiniteSprint, "", "", False, False, False, False, False)
        ' The ID is the enum member's value; the Boolean index chooses between the member's name
        ' and its spaced form.
        Assert.Equal(37225092L, Cheat.ID)
        Assert.Equal("InfiniteSprint", Cheat(True))
        Assert.Equal("Infinite Sprint", Cheat(False))
    End Sub

    <Fact>
    Public Sub ModernWarfare3DvarCutsNameAndValueAtTheirLengths()
        ' The real name and value are the first LengthUntilB characters: "cg_fovXX" is cut to 6
        ' and "90|" to 2.
        Dim Dvar As New ModernWarfare3.MW3Dvar With {.DvarName = "cg_fovXX", .DvarNameLengthUntilB = 6,
            .DvarValue = "90|", .DvarValueLengthUntilB = 2, .DvarFullNameLength = 6, .DvarFullValueLength = 4}
        Assert.Equal("cg_fov", Dvar.DvarRealName)
        Assert.Equal("90", Dvar.DvarRealValue)
        Assert.Equal(12, Dvar.DvarFullLength)
    End Sub

End Class
