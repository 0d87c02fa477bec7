<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TigerWoodsPGATour13
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents ValueInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxValueCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ValueLabel As DevComponents.DotNetBar.LabelX
    Friend PlayerStatsFileStream As IO.Stream
    Friend PlayerStatsStreamsPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFromPackage As String
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.OpenFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.ValueLabel = New DevComponents.DotNetBar.LabelX()
        Me.ValueInput = New DevComponents.Editors.IntegerInput()
        Me.MaxValueCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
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
        Me.MainPanel.Controls.Add(Me.ValueLabel)
        Me.MainPanel.Controls.Add(Me.ValueInput)
        Me.MainPanel.Controls.Add(Me.MaxValueCheckBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Enabled = False
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.TabIndex = 1
        '
        'ValueLabel
        '
        Me.ValueLabel.Location = New System.Drawing.Point(12, 15)
        Me.ValueLabel.Name = "ValueLabel"
        Me.ValueLabel.Size = New System.Drawing.Size(70, 20)
        Me.ValueLabel.Text = "Value:"
        '
        'ValueInput
        '
        Me.ValueInput.Location = New System.Drawing.Point(88, 14)
        Me.ValueInput.Name = "ValueInput"
        Me.ValueInput.Size = New System.Drawing.Size(130, 20)
        Me.ValueInput.TabIndex = 0
        '
        'MaxValueCheckBox
        '
        Me.MaxValueCheckBox.Location = New System.Drawing.Point(230, 14)
        Me.MaxValueCheckBox.Name = "MaxValueCheckBox"
        Me.MaxValueCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxValueCheckBox.TabIndex = 1
        Me.MaxValueCheckBox.Text = "Max"
        '
        'TigerWoodsPGATour13
        '
        Me.ClientSize = New System.Drawing.Size(300, 81)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "TigerWoodsPGATour13"
        Me.Text = "Tiger Woods PGA Tour 13"
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
