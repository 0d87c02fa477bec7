<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ForzaMotorsport3Screenshot
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents ScreenShotImage As System.Windows.Forms.PictureBox
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle

    Friend WithEvents ImagesColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveImageButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ImagesListBox As DevComponents.AdvTree.AdvTree
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.OpenFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveImageButton = New DevComponents.DotNetBar.ButtonItem()
        Me.PackageExplorerButton = New DevComponents.DotNetBar.ButtonItem()
        Me.CloseFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.ScreenShotImage = New System.Windows.Forms.PictureBox()
        Me.ImagesListBox = New DevComponents.AdvTree.AdvTree()
        Me.Bar1.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        CType(Me.ScreenShotImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileButton, Me.SaveImageButton, Me.PackageExplorerButton, Me.CloseFileButton})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(600, 25)
        Me.Bar1.TabIndex = 0
        '
        'OpenFileButton
        '
        Me.OpenFileButton.Name = "OpenFileButton"
        Me.OpenFileButton.Text = "Open"
        '
        'SaveImageButton
        '
        Me.SaveImageButton.Name = "SaveImageButton"
        Me.SaveImageButton.Text = "Save Image"
        '
        'PackageExplorerButton
        '
        Me.PackageExplorerButton.Name = "PackageExplorerButton"
        Me.PackageExplorerButton.Text = "Package Explorer"
        '
        'CloseFileButton
        '
        Me.CloseFileButton.Name = "CloseFileButton"
        Me.CloseFileButton.Text = "Close File"
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.ScreenShotImage)
        Me.MainPanel.Controls.Add(Me.ImagesListBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 25)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(600, 375)
        Me.MainPanel.TabIndex = 1
        '
        'ScreenShotImage
        '
        Me.ScreenShotImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScreenShotImage.Location = New System.Drawing.Point(180, 0)
        Me.ScreenShotImage.Name = "ScreenShotImage"
        Me.ScreenShotImage.Size = New System.Drawing.Size(420, 375)
        Me.ScreenShotImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ScreenShotImage.TabIndex = 1
        Me.ScreenShotImage.TabStop = False
        '
        'ImagesListBox
        '
        Me.ImagesListBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.ImagesListBox.HideSelection = False
        Me.ImagesListBox.Location = New System.Drawing.Point(0, 0)
        Me.ImagesListBox.Name = "ImagesListBox"
        Me.ImagesListBox.Size = New System.Drawing.Size(180, 375)
        Me.ImagesListBox.TabIndex = 0
        '
        'ForzaMotorsport3Screenshot
        '
        Me.AllowDrop = True
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "ForzaMotorsport3Screenshot"
        Me.Text = "Forza Motorsport 3 Screenshots"
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.ScreenShotImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
