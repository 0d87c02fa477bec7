Option Compare Text
Imports System.Drawing
Imports System.Reflection

''' <summary>
''' The Forza Motorsport 3 screenshot editor, opened from the main window on
''' tests/Data/fm3-screenshots.bin.gz, a make_stfs.py package holding Screenshot1 (a red 4x4 PNG)
''' and Screenshot2 (a blue one).
''' </summary>
Public Class ForzaMotorsport3ScreenshotTests

    ''' <summary>Opens the editor from the main window's list on the package at PackagePath.</summary>
    Private Shared Function OpenFromMainWindow(PackagePath As String) As ForzaMotorsport3Screenshot
        ' Main is shown before the editor is activated and closed afterwards, yet the editor is
        ' then taken from App.Forms, so it has to outlive the main window.
        Dim Main As New Xbox360ToolsInfinity
        Main.Show()
        Using New DialogAnswerer(PackagePath)
            StartTests.ActivateEditor(Main, "Forza Motorsport 3 Screenshots")
        End Using
        Main.Close()
        Return App.Forms.ForzaMotorsport3Screenshot
    End Function

    <Fact>
    Public Sub BothAreListedEachPreviewsWhenSelectedSaveImageWritesItAndClosingDeletesTheWorkingCopy()
        Dim PackagePath As String = STFSPackageTests.Fixture("fm3-screenshots.bin.gz")
        ' Kept so the last check can show that viewing, saving and closing left the package file
        ' itself unchanged.
        Dim Before As Byte() = File.ReadAllBytes(PackagePath)
        Dim Editor = OpenFromMainWindow(PackagePath)
        ' Assert.Equal compares the two sequences item by item, so the nodes must come in this
        ' order as well as have these names.
        Assert.Equal({"Screenshot1", "Screenshot2"}, Editor.ImagesListBox.Nodes.Cast(Of TreeNode).Select(Function(Node) Node.Text))
        ' Colours are compared by ToArgb because a Color read back with GetPixel carries no name
        ' and so does not equal Color.Red itself.
        For Each Shown In {(0, Color.Red), (1, Color.Blue)}
            Editor.ImagesListBox.SelectedNode = Editor.ImagesListBox.Nodes(Shown.Item1)
            Assert.Equal(Shown.Item2.ToArgb, CType(Editor.ScreenShotImage.Image, Bitmap).GetPixel(0, 0).ToArgb)
        Next
        Dim Saved As String = Path.Combine(Path.GetTempPath, Path.GetRandomFileName & ".png")
        Using New DialogAnswerer(Saved)
            ' Screenshot2 is still selected from the loop, so the saved file should be the blue
            ' image; (3,3) is the far corner of the 4x4 picture.
            Editor.SaveImageButton.PerformClick()
        End Using
        ' Read and deleted at once: Mono's file dialogs make thumbnails of the images in their folder
        ' and may hang doing so, so no image is left in the temp folder.
        Dim SavedBytes As Byte() = File.ReadAllBytes(Saved)
        File.Delete(Saved)
        Using Image As New Bitmap(New MemoryStream(SavedBytes))
            Assert.Equal(Imaging.ImageFormat.Png, Image.RawFormat)
            Assert.Equal(Color.Blue.ToArgb, Image.GetPixel(3, 3).ToArgb)
        End Using
        Dim WorkingCopy As String = Editor.strFM3PackagePath
        Assert.True(File.Exists(WorkingCopy))
        Editor.Close()
        Assert.False(File.Exists(WorkingCopy))
        Assert.Equal(Before, File.ReadAllBytes(PackagePath))
        File.Delete(PackagePath)
    End Sub

    <Fact>
    Public Sub CloseFileKeepsTheWorkingCopy()
        Dim PackagePath As String = STFSPackageTests.Fixture("fm3-screenshots.bin.gz")
        Dim Editor = OpenFromMainWindow(PackagePath)
        Dim WorkingCopy As String = Editor.strFM3PackagePath
        ' Unlike closing the window in the test above, this button leaves the copy on disk, so the
        ' test deletes both files itself.
        Editor.CloseFileButton.PerformClick()
        Assert.True(File.Exists(WorkingCopy))
        Assert.True(File.Exists(PackagePath))
        File.Delete(WorkingCopy)
        File.Delete(PackagePath)
    End Sub

    <Fact>
    Public Sub DraggingGivesCopyOnlyForANameWithoutExtension()
        Dim Editor As New ForzaMotorsport3Screenshot
        For Each Drag In {"OnDragEnter", "OnDragOver"}
            For Each Name In {"/saves/Screenshots", "/saves/Screenshot.png"}
                ' Effect starts as None, so Copy can only come from the editor's own handling.
                Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {Name}), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                ' OnDragEnter and OnDragOver are protected, so they are reached by reflection;
                ' Invoke still dispatches to the editor's override if it has one.
                GetType(Form).GetMethod(Drag, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Editor, {e})
                Assert.Equal(If(Name.EndsWith(".png"), DragDropEffects.None, DragDropEffects.Copy), e.Effect)
            Next
            ' Here Effect starts as All, so the check shows the editor lowers it to None when the
            ' data holds text rather than a file list.
            Dim Text As New DragEventArgs(New DataObject(DataFormats.Text, "Screenshots"), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
            GetType(Form).GetMethod(Drag, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Editor, {Text})
            Assert.Equal(DragDropEffects.None, Text.Effect)
        Next
        Editor.Dispose()
    End Sub

End Class
