<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TopSpin4
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents XPSpentInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LevelInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxXPSpentCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend MainFile As String
    Friend MainFilePath As String
    Friend XPFile As String
    Friend components As System.ComponentModel.IContainer
    Friend XPFilePath As String
    Friend LevelFile As String
    Friend LevelStringFin As String
    Friend WithEvents MaxLevelCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents XPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxAllStarVotesCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents AllStarVotesInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend thePackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFileStream As IO.Stream
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.OpenFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.LevelInput = New DevComponents.Editors.IntegerInput()
        Me.MaxLevelCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.XPInput = New DevComponents.Editors.IntegerInput()
        Me.MaxXPCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.AllStarVotesInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAllStarVotesCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Bar1.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileButton, Me.SaveFileButton})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(360, 25)
        Me.Bar1.TabIndex = 0
        Me.Bar1.Text = "Bar1"
        '
        'OpenFileButton
        '
        Me.OpenFileButton.Name = "OpenFileButton"
        Me.OpenFileButton.Text = "Open"
        '
        'SaveFileButton
        '
        Me.SaveFileButton.Name = "SaveFileButton"
        Me.SaveFileButton.Text = "Save"
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.LevelInput)
        Me.MainPanel.Controls.Add(Me.MaxLevelCheckBox)
        Me.MainPanel.Controls.Add(Me.XPInput)
        Me.MainPanel.Controls.Add(Me.MaxXPCheckBox)
        Me.MainPanel.Controls.Add(Me.AllStarVotesInput)
        Me.MainPanel.Controls.Add(Me.MaxAllStarVotesCheckBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Enabled = False
        Me.MainPanel.Location = New System.Drawing.Point(0, 25)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(360, 115)
        Me.MainPanel.TabIndex = 1
        '
        'LevelInput
        '
        Me.LevelInput.Location = New System.Drawing.Point(12, 12)
        Me.LevelInput.Name = "LevelInput"
        Me.LevelInput.Size = New System.Drawing.Size(120, 20)
        Me.LevelInput.TabIndex = 0
        '
        'MaxLevelCheckBox
        '
        Me.MaxLevelCheckBox.AutoSize = True
        Me.MaxLevelCheckBox.Location = New System.Drawing.Point(144, 12)
        Me.MaxLevelCheckBox.Name = "MaxLevelCheckBox"
        Me.MaxLevelCheckBox.TabIndex = 1
        Me.MaxLevelCheckBox.Text = "Max Level"
        '
        'XPInput
        '
        Me.XPInput.Location = New System.Drawing.Point(12, 42)
        Me.XPInput.Name = "XPInput"
        Me.XPInput.Size = New System.Drawing.Size(120, 20)
        Me.XPInput.TabIndex = 2
        '
        'MaxXPCheckBox
        '
        Me.MaxXPCheckBox.AutoSize = True
        Me.MaxXPCheckBox.Location = New System.Drawing.Point(144, 42)
        Me.MaxXPCheckBox.Name = "MaxXPCheckBox"
        Me.MaxXPCheckBox.TabIndex = 3
        Me.MaxXPCheckBox.Text = "Max XP"
        '
        'AllStarVotesInput
        '
        Me.AllStarVotesInput.Location = New System.Drawing.Point(12, 72)
        Me.AllStarVotesInput.Name = "AllStarVotesInput"
        Me.AllStarVotesInput.Size = New System.Drawing.Size(120, 20)
        Me.AllStarVotesInput.TabIndex = 4
        '
        'MaxAllStarVotesCheckBox
        '
        Me.MaxAllStarVotesCheckBox.AutoSize = True
        Me.MaxAllStarVotesCheckBox.Location = New System.Drawing.Point(144, 72)
        Me.MaxAllStarVotesCheckBox.Name = "MaxAllStarVotesCheckBox"
        Me.MaxAllStarVotesCheckBox.TabIndex = 5
        Me.MaxAllStarVotesCheckBox.Text = "Max All-Star Votes"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'TopSpin4
        '
        Me.ClientSize = New System.Drawing.Size(360, 125)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "TopSpin4"
        Me.Text = "Top Spin 4"
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
