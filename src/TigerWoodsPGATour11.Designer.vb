<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TigerWoodsPGATour11
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend PlayerStatsFile As String
    Friend thePackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFromPackage As String
    Friend PlayerStatsFilePath As String
    Friend PlayerStatsFileStream As IO.Stream
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents XPInput As DevComponents.Editors.IntegerInput

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.OpenFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.XPInput = New DevComponents.Editors.IntegerInput()
        Me.MaxXPCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileButton, Me.SaveFileButton})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(300, 25)
        Me.Bar1.TabIndex = 0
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
        Me.MainPanel.Controls.Add(Me.LabelX1)
        Me.MainPanel.Controls.Add(Me.XPInput)
        Me.MainPanel.Controls.Add(Me.MaxXPCheckBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Enabled = False
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 15)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(70, 20)
        Me.LabelX1.Text = "XP:"
        '
        'XPInput
        '
        Me.XPInput.Location = New System.Drawing.Point(88, 14)
        Me.XPInput.Name = "XPInput"
        Me.XPInput.Size = New System.Drawing.Size(130, 20)
        Me.XPInput.TabIndex = 0
        '
        'MaxXPCheckBox
        '
        Me.MaxXPCheckBox.Location = New System.Drawing.Point(230, 14)
        Me.MaxXPCheckBox.Name = "MaxXPCheckBox"
        Me.MaxXPCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxXPCheckBox.TabIndex = 1
        Me.MaxXPCheckBox.Text = "Max"
        '
        'TigerWoodsPGATour11
        '
        Me.ClientSize = New System.Drawing.Size(300, 81)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "TigerWoodsPGATour11"
        Me.Text = "Tiger Woods PGA Tour 11"
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
