Option Compare Text
Imports System.IO
Imports ExtractionX.GamerPictureCreator
Imports ExtractionX.MoviePackageBuilder
Imports PackageX.FileSystems.STFS
Imports DevComponents.DotNetBar
Imports DevComponents.AdvTree
''' <summary>
''' Previews and exports screenshots stored in an opened STFS content package. The package path, the
''' opened package and the key-to-name map must be set before the list, preview or save code runs;
''' each of those reads bytes through myFM3Ext.ExtractFile by name and decodes them with
''' Image.FromStream. Closing the form deletes the file at the package path unless it was cleared
''' first.
''' </summary>
Public Class ForzaMotorsport3Screenshot
    Inherits Office2007Form

    Public FileFromUSB As Boolean
    Friend strFM3PackagePath As String
    ''' <summary>
    ''' Values are file names inside the package, passed straight to ExtractFile; the save handler
    ''' looks them up by key.
    ''' </summary>
    Friend dicSaveNames As Dictionary(Of Integer, String)
    Friend myFM3Ext As STFSContentPackage
    Friend imgSelectedImage As Image
    Private Sub ForzaMotorsport3Screenshot_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter

        ' Only the first dropped path is tested. Path.GetExtension gives an empty string for a
        ' name without an extension, and VB's = counts that as equal to Nothing, so only
        ' extensionless files get Copy. Data that holds no files, such as text, gets None.
        Dim strFileName As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
        If strFileName Is Nothing Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        Dim sExt As String = Path.GetExtension(strFileName(0))
        If sExt = Nothing Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub ForzaMotorsport3Screenshot_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragOver

        Dim strFileName As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
        If strFileName Is Nothing Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        Dim sExt As String = Path.GetExtension(strFileName(0))
        If sExt = Nothing Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub ForzaMotorsport3Screenshot_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop

        Dim strFileName As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
        Dim sExt As String = Path.GetExtension(strFileName(0))
        ' Both branches end without loading the dropped file.
        If sExt = Nothing Then

        Else
            Return
        End If

    End Sub
    Private Sub ForzaMotorsport3Screenshot_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosed

        ' <> Nothing is also false for an empty string, so an empty path deletes nothing.
        If strFM3PackagePath <> Nothing Then
            File.Delete(strFM3PackagePath)
        End If
        Me.Dispose()

    End Sub
    Private Sub CloseFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseFileButton.Click
        ' With the path cleared, the close handler, should it run, finds nothing to delete and the
        ' package file stays on disk.
        strFM3PackagePath = Nothing
        Me.Dispose()
    End Sub
    Private Sub ForzaMotorsport3Screenshot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only reports the problem; the form stays open with nothing loaded.
        If strFM3PackagePath Is Nothing OrElse File.Exists(strFM3PackagePath) = False Then
            MessageBox.Show("The package doesn't exist.", "Error")
            Exit Sub
        Else
            LoadFM3Screenshots()
        End If


    End Sub
    Private Sub SaveSelectedScreenshot(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The selected node's Name, its key in dicSaveNames; 0, the first, while none is selected.
        Dim SelectedFM3Screenshot As Integer = ImagesListBox.SelectedNode?.Name
        Dim sfdSaveImage As New SaveFileDialog

        sfdSaveImage.FileName = "Forza Motorsport 3 " & dicSaveNames(SelectedFM3Screenshot) & " Screenshot.png"
        sfdSaveImage.Filter = "Screenshots (*.png)|*.png"
        sfdSaveImage.CheckPathExists = True
        sfdSaveImage.Title = "Save " & dicSaveNames(SelectedFM3Screenshot) & " Screenshot"

        If sfdSaveImage.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim mmsRaw As New IO.MemoryStream(myFM3Ext.ExtractFile(dicSaveNames(SelectedFM3Screenshot)))
            Dim btitmRaw As Bitmap = Image.FromStream(mmsRaw)

            btitmRaw.Save(sfdSaveImage.FileName)
        End If

    End Sub
    Private Sub LoadFM3Screenshots()
        Dim ScreenshotIndexNumber As Integer
        ' The counter follows the enumeration order of the values, not the dictionary keys.
        For Each strScreenshot As String In dicSaveNames.Values

            ' Decoding throws on an entry that is not a readable image, ending the loop before
            ' that entry's node is added.
            Dim ScreenShotCheck As Bitmap = Image.FromStream(New IO.MemoryStream(myFM3Ext.ExtractFile(strScreenshot)))
            ScreenShotCheck.Dispose()
            ImagesListBox.SuspendLayout()
            Dim nodScreenshot As New Global.DevComponents.AdvTree.Node
            nodScreenshot.Text = strScreenshot
            ' The counter is stored as a string, so the third node gets the Name "2".
            nodScreenshot.Name = ScreenshotIndexNumber
            nodScreenshot.ImageAlignment = Drawing.ContentAlignment.MiddleLeft
            ImagesListBox.Nodes.Add(nodScreenshot)
            ImagesListBox.ResumeLayout()
            ScreenshotIndexNumber += 1
        Next
    End Sub
    Private Sub SaveImageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveImageButton.Click
        SaveSelectedScreenshot(sender, e)
    End Sub
    Private Sub OpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileButton.Click
        If OpenFM3Package() Then
            ImagesListBox.Nodes.Clear()
            LoadFM3Screenshots()
        End If
    End Sub
    Private Sub ImagesListBox_AfterNodeSelect(ByVal sender As Object, ByVal e As DevComponents.AdvTree.AdvTreeNodeEventArgs) Handles ImagesListBox.AfterNodeSelect

        For Each strImageName As String In dicSaveNames.Values

            If strImageName <> e.Node.Text Then Continue For
            Dim mmsRaw As New IO.MemoryStream(myFM3Ext.ExtractFile(strImageName))
            imgSelectedImage?.Dispose()
            imgSelectedImage = Image.FromStream(mmsRaw)
            ScreenShotImage.Image = imgSelectedImage

        Next
    End Sub
    Private Sub PackageExplorerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PackageExplorerButton.Click
        Dim pkg As New PackageOpenedOptions_UI(Nothing, False, "")
        pkg.ShowDialog()
    End Sub
    ''' <summary>
    ''' Asks for a package and opens a working copy of it in the temp folder: strFM3PackagePath,
    ''' myFM3Ext and dicSaveNames (every file of the package, keyed 0, 1, ...) are set for that
    ''' copy, and the copy opened before is deleted. False when the person cancels.
    ''' </summary>
    Friend Function OpenFM3Package() As Boolean
        Dim ofdOpenPackage As New OpenFileDialog
        ofdOpenPackage.Title = "Open Forza Motorsport 3 Screenshots"
        If ofdOpenPackage.ShowDialog <> Windows.Forms.DialogResult.OK Then Return False

        If strFM3PackagePath <> Nothing Then File.Delete(strFM3PackagePath)
        strFM3PackagePath = Path.GetTempFileName
        File.Copy(ofdOpenPackage.FileName, strFM3PackagePath, True)
        myFM3Ext = New STFSContentPackage(strFM3PackagePath)
        dicSaveNames = New Dictionary(Of Integer, String)
        For Each strFileName As String In myFM3Ext.FileNames
            dicSaveNames.Add(dicSaveNames.Count, strFileName)
        Next
        Return True
    End Function

End Class
