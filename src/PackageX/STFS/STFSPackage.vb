Option Compare Text
Namespace Global.PackageX.STFS

    ''' <summary>
    ''' An Xbox 360 STFS package (CON, LIVE or PIRS) read through an Xbox360IO: its file table with
    ''' its folders and its 0x1000-byte data blocks, each file's blocks found by following the
    ''' next-block chain of the level-0 hash table. Only packages of up to 170 blocks (one level-0
    ''' table) are handled. AddFile and RebuildPackage write the package in place; nothing is signed.
    ''' </summary>
    Public Class STFSPackage
        Private IO As PackageX.IO.Xbox360IO
        ''' <summary>
        ''' The bytes from 0 up to the first hash table, so its length is where that table starts.
        ''' </summary>
        Private Header As Byte()
        ''' <summary>
        ''' 1 where a CON package keeps two copies of each hash table, else 0.
        ''' </summary>
        Private Shift As Integer
        Private TableBlocks As DataBlock()
        Private Table As Byte()
        ''' <summary>
        ''' The file table's entries in its order, so an entry's Folder indexes this list.
        ''' </summary>
        Private Entries As New List(Of ItemEntry)

        Public Sub New(ByVal IO As PackageX.IO.Xbox360IO)
            Me.IO = IO
            Dim Magic As PackageMagic = CType(ReadNumber(IO.ReadBytes(0, 4), 0, 4), PackageMagic)
            If Not IsPackageMagic(IO.ReadBytes(0, 4)) Then
                Throw New System.IO.InvalidDataException("This file is not an STFS package.")
            End If
            Header = IO.ReadBytes(0, (ReadNumber(IO.ReadBytes(&H340, 4), 0, 4) + &HFFF) And &HF000)
            If ReadNumber(Header, &H395, 4) + ReadNumber(Header, &H399, 4) > &HAA Then
                Throw New NotSupportedException("Only STFS packages of up to 170 blocks are handled.")
            End If
            Shift = If(Magic = PackageMagic.CON AndAlso (Header.Length = &HB000 OrElse (Header(&H37B) And 1) = 0), 1, 0)
            Dim Hashes As Byte() = IO.ReadBytes(Header.Length, &H1000)
            TableBlocks = Chain(Hashes, ReadNumber(Header, &H37E, 3, True), ReadNumber(Header, &H37C, 2, True))
            Table = TableBlocks.SelectMany(Function(Part) IO.ReadBytes(Part.Offset, &H1000)).ToArray()
            For Index As Integer = 0 To Table.Length \ &H40 - 1
                Dim At As Integer = Index * &H40
                Dim Flags As Byte = Table(At + &H28)
                If (Flags And &H3F) = 0 Then Exit For
                Dim Entry As ItemEntry
                If (Flags And &H80) <> 0 Then
                    Entry = New ItemEntry
                Else
                    Entry = New FileEntry With {.Reader = IO, .Size = ReadNumber(Table, At + &H34, 4),
                        .Blocks = Chain(Hashes, ReadNumber(Table, At + &H2F, 3, True), ReadNumber(Table, At + &H29, 3, True))}
                End If
                Entry.Name = System.Text.Encoding.ASCII.GetString(Table, At, Flags And &H3F)
                Entry.Folder = ReadNumber(Table, At + &H32, 2)
                Entry.Index = Index
                Entries.Add(Entry)
            Next
        End Sub

        ''' <summary>
        ''' The file of that name, in whatever folder, or Nothing where the package has none.
        ''' </summary>
        Public ReadOnly Property Files(ByVal Name As String) As FileEntry
            Get
                Return Entries.OfType(Of FileEntry)().FirstOrDefault(Function(File) File.Name = Name)
            End Get
        End Property

        ''' <summary>
        ''' The names of the package's files, in the order of its file table.
        ''' </summary>
        Public ReadOnly Property FileNames As String()
            Get
                Return Entries.OfType(Of FileEntry)().Select(Function(File) File.Name).ToArray()
            End Get
        End Property

        Public Function ExtractFile(ByVal Name As String) As Byte()
            Return Files(Name).ReadBytes()
        End Function

        ''' <summary>
        ''' Writes every file of the package under Folder, in the folders the package keeps it in.
        ''' </summary>
        Public Sub ExtractAll(ByVal Folder As String)
            For Each Entry As ItemEntry In Entries
                Dim EntryPath As String = System.IO.Path.Combine(Folder, PathOf(Entry))
                If TypeOf Entry Is FileEntry Then
                    System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(EntryPath))
                    System.IO.File.WriteAllBytes(EntryPath, DirectCast(Entry, FileEntry).ReadBytes())
                Else
                    System.IO.Directory.CreateDirectory(EntryPath)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Puts the file at FilePath in place of the file that starts at Block. It keeps that file's
        ''' blocks as far as they go and takes the lowest free numbers for the rest (past the last
        ''' block the package grows); blocks it no longer needs are left for RebuildPackage to mark
        ''' free. The data blocks and the file table are written at once, the hashes by RebuildPackage.
        ''' </summary>
        Public Sub AddFile(ByVal FilePath As String, ByVal Block As Integer)
            Dim Entry As FileEntry = Entries.OfType(Of FileEntry)().First(Function(File) File.Block = Block)
            Dim Data As Byte() = System.IO.File.ReadAllBytes(FilePath)
            Dim Count As Integer = (Data.Length + &HFFF) \ &H1000
            Dim Used As List(Of Integer) = Chains().SelectMany(Function(Chained) Chained).Select(Function(Part) Part.Number).ToList()
            Dim Blocks As List(Of DataBlock) = Entry.Blocks.Take(Count).ToList()
            Dim Number As Integer = 0
            While Blocks.Count < Count
                If Not Used.Contains(Number) Then Blocks.Add(New DataBlock With {.Number = Number, .Offset = Offset(Number)})
                Number += 1
            End While
            For i As Integer = 0 To Count - 1
                Dim Part(&HFFF) As Byte
                Array.Copy(Data, i * &H1000, Part, 0, Math.Min(&H1000, Data.Length - i * &H1000))
                IO.WriteBytes(Blocks(i).Offset, Part)
            Next
            Entry.Blocks = Blocks.ToArray()
            Entry.Size = Data.Length
            Dim At As Integer = Entry.Index * &H40
            Dim Consecutive As Boolean = Count > 0 AndAlso Enumerable.Range(0, Count).All(Function(i) Blocks(i).Number = Blocks(0).Number + i)
            Table(At + &H28) = (Table(At + &H28) And &HBF) Or If(Consecutive, &H40, 0)
            WriteNumber(Table, At + &H29, 3, Count, True)
            WriteNumber(Table, At + &H2C, 3, Count, True)
            WriteNumber(Table, At + &H2F, 3, Entry.Block, True)
            WriteNumber(Table, At + &H34, 4, Data.Length)
            For i As Integer = 0 To TableBlocks.Length - 1
                IO.WriteBytes(TableBlocks(i).Offset, Table.Skip(i * &H1000).Take(&H1000).ToArray())
            Next
        End Sub

        ''' <summary>
        ''' Makes the hash table anew: the SHA-1 of every block, the used ones chained block to block
        ''' and the others marked free. Writes it (twice where a CON package keeps two copies), then
        ''' the block counts, content size, top hash (0x381) and header SHA-1 (0x32C, over 0x344 up to
        ''' the first hash table), and flushes the package. There are no keys, so nothing is signed.
        ''' </summary>
        Public Sub RebuildPackage()
            Dim Chained As List(Of DataBlock()) = Chains()
            Dim Total As Integer = Math.Max(ReadNumber(Header, &H395, 4) + ReadNumber(Header, &H399, 4), Chained.SelectMany(Function(Blocks) Blocks).Max(Function(Part) Part.Number + 1))
            Dim Used As Integer = Chained.Sum(Function(Blocks) Blocks.Length)
            Dim Hashes(&HFFF) As Byte
            Dim SHA1 As System.Security.Cryptography.SHA1 = System.Security.Cryptography.SHA1.Create()
            For Number As Integer = 0 To Total - 1
                SHA1.ComputeHash(IO.ReadBytes(Offset(Number), &H1000)).CopyTo(Hashes, Number * &H18)
                Hashes(Number * &H18 + &H14) = CByte(BlockStatus.Free) << 6
                WriteNumber(Hashes, Number * &H18 + &H15, 3, &HFFFFFF)
            Next
            For Each Blocks As DataBlock() In Chained
                For i As Integer = 0 To Blocks.Length - 1
                    Hashes(Blocks(i).Number * &H18 + &H14) = CByte(BlockStatus.Used) << 6
                    WriteNumber(Hashes, Blocks(i).Number * &H18 + &H15, 3, If(i + 1 < Blocks.Length, Blocks(i + 1).Number, &HFFFFFF))
                Next
            Next
            For Copy As Integer = 0 To Shift
                IO.WriteBytes(Header.Length + Copy * &H1000, Hashes)
            Next
            WriteNumber(Header, &H34C, 8, IO.Stream.Length - Header.Length)
            WriteNumber(Header, &H395, 4, Used)
            WriteNumber(Header, &H399, 4, Total - Used)
            SHA1.ComputeHash(Hashes).CopyTo(Header, &H381)
            SHA1.ComputeHash(Header, &H344, Header.Length - &H344).CopyTo(Header, &H32C)
            IO.WriteBytes(0, Header)
            IO.Stream.Flush()
        End Sub

        ''' <summary>
        ''' The Count blocks from Start on, each next one taken from the hash table's next-block field.
        ''' </summary>
        Private Function Chain(ByVal Hashes As Byte(), ByVal Start As Integer, ByVal Count As Integer) As DataBlock()
            Dim Blocks(Count - 1) As DataBlock
            For i As Integer = 0 To Count - 1
                Blocks(i) = New DataBlock With {.Number = Start, .Offset = Offset(Start)}
                Start = ReadNumber(Hashes, Start * &H18 + &H15, 3)
            Next
            Return Blocks
        End Function

        ''' <summary>
        ''' The entry's path in the package, its folders' names before its own.
        ''' </summary>
        Private Function PathOf(ByVal Entry As ItemEntry) As String
            If Entry.Folder = &HFFFF Then Return Entry.Name
            Return System.IO.Path.Combine(PathOf(Entries(Entry.Folder)), Entry.Name)
        End Function

        ''' <summary>
        ''' The blocks of the file table and of each file.
        ''' </summary>
        Private Function Chains() As List(Of DataBlock())
            Return {TableBlocks}.Concat(Entries.OfType(Of FileEntry)().Select(Function(File) File.Blocks)).ToList()
        End Function

        ''' <summary>
        ''' Where data block Number sits: past the first hash table and its copies.
        ''' </summary>
        Private Function Offset(ByVal Number As Integer) As Long
            If Number >= &HAA Then Throw New NotSupportedException("Only STFS packages of up to 170 blocks are handled.")
            Return Header.Length + (Number + (1 << Shift)) * &H1000L
        End Function

        ''' <summary>
        ''' Whether the first four bytes are a package's magic: CON, LIVE or PIRS.
        ''' </summary>
        Public Shared Function IsPackageMagic(ByVal Bytes As Byte()) As Boolean
            Dim Magic As PackageMagic = CType(ReadNumber(Bytes, 0, 4), PackageMagic)
            Return Magic = PackageMagic.CON OrElse Magic = PackageMagic.LIVE OrElse Magic = PackageMagic.PIRS
        End Function

        ''' <summary>
        ''' The Count-byte number at At, big-endian unless LittleEndian.
        ''' </summary>
        Private Shared Function ReadNumber(ByVal Bytes As Byte(), ByVal At As Integer, ByVal Count As Integer, Optional ByVal LittleEndian As Boolean = False) As Long
            Dim Value As Long = 0
            For i As Integer = 0 To Count - 1
                Value = (Value << 8) Or Bytes(If(LittleEndian, At + Count - 1 - i, At + i))
            Next
            Return Value
        End Function

        Private Shared Sub WriteNumber(ByVal Bytes As Byte(), ByVal At As Integer, ByVal Count As Integer, ByVal Value As Long, Optional ByVal LittleEndian As Boolean = False)
            For i As Integer = 0 To Count - 1
                Bytes(If(LittleEndian, At + i, At + Count - 1 - i)) = CByte((Value >> (8 * i)) And &HFF)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' An entry of the package's file table: its name, the index of the folder it sits in (&amp;HFFFF
    ''' for the root) and its own index. A folder is an ItemEntry as it stands; a file is a FileEntry.
    ''' </summary>
    Public Class ItemEntry
        Friend Name As String
        Friend Folder As Integer
        Friend Index As Integer
    End Class

    ''' <summary>
    ''' A file of the package, which is also the entry the editors hold as FileIO.FileEntry: Block is
    ''' where it starts, and its bytes are read from its Blocks through Reader.
    ''' </summary>
    Partial Public NotInheritable Class FileEntry
        Implements PackageX.FileSystems.STFS.FileIO.FileEntry

        Friend Size As Integer

        Public ReadOnly Property Block As Integer Implements PackageX.FileSystems.STFS.FileIO.FileEntry.Block
            Get
                Return If(Blocks.Length = 0, 0, Blocks(0).Number)
            End Get
        End Property

        Public Function GetFileStream() As System.IO.Stream Implements PackageX.FileSystems.STFS.FileIO.FileEntry.GetFileStream
            Return New System.IO.MemoryStream(ReadBytes())
        End Function

        Friend Function ReadBytes() As Byte()
            Return Blocks.SelectMany(Function(Part) Reader.ReadBytes(Part.Offset, &H1000)).Take(Size).ToArray()
        End Function
    End Class

    ''' <summary>
    ''' A data block of the package: its number and where it sits in the package's stream.
    ''' </summary>
    Friend Class DataBlock
        Friend Number As Integer
        Friend Offset As Long
    End Class

End Namespace
