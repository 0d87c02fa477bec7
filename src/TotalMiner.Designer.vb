<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TotalMiner
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend GameGPDFile As String
    Friend GameGPDFilePath As String
    Friend GameGPDFinalFile As String
    Friend thePackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFileStream As IO.Stream
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents GoldInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxGoldCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.OpenFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.GoldInput = New DevComponents.Editors.IntegerInput()
        Me.MaxGoldCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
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
        Me.MainPanel.Controls.Add(Me.GoldInput)
        Me.MainPanel.Controls.Add(Me.MaxGoldCheckBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Enabled = False
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 15)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 20)
        Me.LabelX1.Text = "Gold:"
        '
        'GoldInput
        '
        Me.GoldInput.Location = New System.Drawing.Point(78, 14)
        Me.GoldInput.Name = "GoldInput"
        Me.GoldInput.Size = New System.Drawing.Size(130, 20)
        Me.GoldInput.TabIndex = 0
        '
        'MaxGoldCheckBox
        '
        Me.MaxGoldCheckBox.Location = New System.Drawing.Point(220, 14)
        Me.MaxGoldCheckBox.Name = "MaxGoldCheckBox"
        Me.MaxGoldCheckBox.Size = New System.Drawing.Size(70, 20)
        Me.MaxGoldCheckBox.TabIndex = 1
        Me.MaxGoldCheckBox.Text = "Max"
        '
        'TotalMiner
        '
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "TotalMiner"
        Me.Text = "Total Miner"
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
