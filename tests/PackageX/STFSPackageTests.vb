Option Compare Text

''' <summary>
''' STFS packages read, changed and rebuilt through PackageX. The packages were made by
''' make_stfs.py and are kept gzipped in tests/Data: stfs-con.bin.gz holds one.txt (one block),
''' multi.bin (5000 bytes, two blocks) and Accounts/save.dat; stfs-live.bin.gz holds one.txt and
''' Accounts/save.dat.
''' </summary>
Public Class STFSPackageTests

    ''' <summary>
    ''' Byte i is i Mod 251, so the values 0 to 250 repeat and never line up with a 0x1000-byte
    ''' block; for example byte 4096, the first byte of the second block, is 80.
    ''' </summary>
    Private Shared ReadOnly Multi As Byte() = Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 251)).ToArray()

    ''' <summary>
    ''' Unpacks a package of tests/Data to a temporary file and gives its path.
    ''' </summary>
    Friend Shared Function Fixture(ByVal Name As String) As String
        ' Each call gives a new temporary file, so a test that rewrites its package leaves the
        ' other tests' copies as they were.
        Dim Target As String = Path.GetTempFileName()
        ' The data folder is looked up next to the test assembly, and the gzip stream is copied
        ' out whole before the package is opened.
        Using Packed As New Compression.GZipStream(File.OpenRead(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", Name)), Compression.CompressionMode.Decompress),
              Unpacked As FileStream = File.Create(Target)
            Packed.CopyTo(Unpacked)
        End Using
        Return Target
    End Function

    <Fact>
    Public Sub FilesAreFoundByNameInAnyFolderAndReadThroughTheirBlocks()
        Dim Package As New PackageX.FileSystems.STFS.STFSContentPackage(Fixture("stfs-con.bin.gz"))
        ' Lookups go by file name alone: "MULTI.BIN" and "save.dat" are found without their case
        ' or their Accounts folder.
        Dim One As PackageX.FileSystems.STFS.FileIO.FileEntry = Package.Files("one.txt")
        Assert.Equal(1, One.Block)
        Assert.Equal("Hello from one block", New StreamReader(One.GetFileStream()).ReadToEnd())
        Assert.Equal(2, Package.Files("MULTI.BIN").Block)
        ' At 5000 bytes, multi.bin fills block 2 with 4096 bytes and carries the other 904 into
        ' the next block of its chain.
        Assert.Equal(Multi, Package.ExtractFile("multi.bin"))
        Assert.Equal("Accounts data", Text.Encoding.ASCII.GetString(Package.ExtractFile("save.dat")))
        ' An unknown name gives Nothing, not an exception.
        Assert.Null(Package.Files("missing.dat"))
        Dim Live As New PackageX.FileSystems.STFS.STFSContentPackage(Fixture("stfs-live.bin.gz"))
        Assert.Equal("Accounts data", Text.Encoding.ASCII.GetString(Live.ExtractFile("save.dat")))
    End Sub

    <Fact>
    Public Sub AddFileAndRebuildPackageWriteAPackageWhoseHashesMatchItsData()
        Dim PackagePath As String = Fixture("stfs-con.bin.gz")
        Dim Small As String = Path.GetTempFileName()
        File.WriteAllBytes(Small, {1, 2, 3})
        Dim Large As String = Path.GetTempFileName()
        ' Grown is 10000 bytes, so one.txt needs three blocks: 4096 + 4096 + 1808.
        Dim Grown As Byte() = Multi.Concat(Multi).ToArray()
        File.WriteAllBytes(Large, Grown)
        Dim Package As New PackageX.FileSystems.STFS.STFSContentPackage(PackagePath)
        ' multi.bin shrinks from blocks 2, 3 to block 2; one.txt then grows from block 1 to 1, 3, 5.
        Package.AddFile(Small, Package.Files("multi.bin").Block)
        ' The start block is read before each change, and multi.bin is shrunk first so that the
        ' block it frees can be reused for one.txt.
        Package.AddFile(Large, Package.Files("one.txt").Block)
        ' Rebuilding writes to the file at PackagePath, which Reread then opens afresh.
        Package.RebuildPackage()

        Dim Reread As New PackageX.FileSystems.STFS.STFSContentPackage(PackagePath)
        Assert.Equal(Grown, Reread.ExtractFile("one.txt"))
        Assert.Equal(New Byte() {1, 2, 3}, Reread.ExtractFile("multi.bin"))
        Assert.Equal("Accounts data", Text.Encoding.ASCII.GetString(Reread.ExtractFile("save.dat")))
        ' A CON package: the hash table at 0xA000 and its copy at 0xB000, data block n at 0xC000 + n * 0x1000.
        Dim Bytes As Byte() = File.ReadAllBytes(PackagePath)
        Dim SHA1 As Security.Cryptography.SHA1 = Security.Cryptography.SHA1.Create()
        ' Each hash entry is 0x18 bytes and begins with the SHA-1 of its block; for block 3, that
        ' block's data is at 0xF000 and its entry is at 0xA048.
        For Block As Integer = 0 To 5
            Assert.Equal(SHA1.ComputeHash(Bytes, &HC000 + Block * &H1000, &H1000), Bytes.Skip(&HA000 + Block * &H18).Take(20).ToArray())
        Next
        ' Bytes 0x15 to 0x17 of an entry hold the next block, most significant byte first: 1 goes
        ' to 3, 3 goes to 5, and 0xFFFFFF ends the chain at 5.
        Assert.Equal(New Byte() {0, 0, 3, 0, 0, 5, &HFF, &HFF, &HFF}, {1, 3, 5}.SelectMany(Function(Block) Bytes.Skip(&HA000 + Block * &H18 + &H15).Take(3)).ToArray())
        Assert.Equal(0, Bytes(&HC000 + &H28) And &H40)
        ' The copy must match the table byte for byte.
        Assert.Equal(Bytes.Skip(&HA000).Take(&H1000), Bytes.Skip(&HB000).Take(&H1000))
        Assert.Equal(SHA1.ComputeHash(Bytes, &HA000, &H1000), Bytes.Skip(&H381).Take(20).ToArray())
        ' This hash covers 0x344 up to 0xA000, which takes in the table hash at 0x381, so it can
        ' only be right if it was computed after that one.
        Assert.Equal(SHA1.ComputeHash(Bytes, &H344, &HA000 - &H344), Bytes.Skip(&H32C).Take(20).ToArray())
    End Sub

    <Fact>
    Public Sub ExtractAllWritesEveryFileInItsFolder()
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The same package is opened here through STFSPackage and its CloseIO reader, not through
        ' STFSContentPackage.
        Dim Package As New PackageX.STFS.STFSPackage(New PackageX.FileSystems.STFS.CloseIO.STFSCLOSEIO(Fixture("stfs-con.bin.gz")))
        Package.ExtractAll(Folder)
        ' AllDirectories is needed so that Accounts/save.dat is counted, which makes three files.
        Assert.Equal(3, Directory.GetFiles(Folder, "*", SearchOption.AllDirectories).Length)
        Assert.Equal(Multi, File.ReadAllBytes(Path.Combine(Folder, "multi.bin")))
        Assert.Equal("Accounts data", File.ReadAllText(Path.Combine(Folder, "Accounts", "save.dat")))
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAPackageIsRefusedOnOpen()
        Dim NotAPackage As String = Path.GetTempFileName()
        File.WriteAllText(NotAPackage, "Just some text, not a package.")
        ' A lambda is needed because the constructor itself is what must throw.
        Assert.Throws(Of InvalidDataException)(Function() New PackageX.FileSystems.STFS.STFSContentPackage(NotAPackage))
    End Sub

End Class
