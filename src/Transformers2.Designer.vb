<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transformers2
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DeceopticonsEnergonPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend PlayerStatsFile As String
    Friend PlayerStatsFilePath As String
    Friend components As System.ComponentModel.IContainer
    Friend BITS As String
    Friend BytesX As String
    Friend FileSize As Long
    Friend StringitoXD As String
    Friend Finito As String
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxAutoBotsCampaignPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents AutoBotsCampaignPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents DeceopticonsCampaignPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxDeceopticonsCampaignPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxDeceopticonsEnergonPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxAutoBotsPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AutoBotsEnergonPointsInput As DevComponents.Editors.IntegerInput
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
        Me.AutoBotsEnergonPointsInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAutoBotsPointsCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.AutoBotsCampaignPointsInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAutoBotsCampaignPointsCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.DeceopticonsEnergonPointsInput = New DevComponents.Editors.IntegerInput()
        Me.MaxDeceopticonsEnergonPointsCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.DeceopticonsCampaignPointsInput = New DevComponents.Editors.IntegerInput()
        Me.MaxDeceopticonsCampaignPointsCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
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
        Me.MainPanel.Controls.Add(Me.AutoBotsEnergonPointsInput)
        Me.MainPanel.Controls.Add(Me.MaxAutoBotsPointsCheckBox)
        Me.MainPanel.Controls.Add(Me.AutoBotsCampaignPointsInput)
        Me.MainPanel.Controls.Add(Me.MaxAutoBotsCampaignPointsCheckBox)
        Me.MainPanel.Controls.Add(Me.DeceopticonsEnergonPointsInput)
        Me.MainPanel.Controls.Add(Me.MaxDeceopticonsEnergonPointsCheckBox)
        Me.MainPanel.Controls.Add(Me.DeceopticonsCampaignPointsInput)
        Me.MainPanel.Controls.Add(Me.MaxDeceopticonsCampaignPointsCheckBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Enabled = False
        Me.MainPanel.Location = New System.Drawing.Point(0, 25)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(360, 115)
        Me.MainPanel.TabIndex = 1
        '
        'AutoBotsEnergonPointsInput
        '
        Me.AutoBotsEnergonPointsInput.Location = New System.Drawing.Point(12, 12)
        Me.AutoBotsEnergonPointsInput.Name = "AutoBotsEnergonPointsInput"
        Me.AutoBotsEnergonPointsInput.Size = New System.Drawing.Size(120, 20)
        Me.AutoBotsEnergonPointsInput.TabIndex = 0
        '
        'MaxAutoBotsPointsCheckBox
        '
        Me.MaxAutoBotsPointsCheckBox.AutoSize = True
        Me.MaxAutoBotsPointsCheckBox.Location = New System.Drawing.Point(144, 12)
        Me.MaxAutoBotsPointsCheckBox.Name = "MaxAutoBotsPointsCheckBox"
        Me.MaxAutoBotsPointsCheckBox.TabIndex = 1
        Me.MaxAutoBotsPointsCheckBox.Text = "Max AutoBots Energon Points"
        '
        'AutoBotsCampaignPointsInput
        '
        Me.AutoBotsCampaignPointsInput.Location = New System.Drawing.Point(12, 42)
        Me.AutoBotsCampaignPointsInput.Name = "AutoBotsCampaignPointsInput"
        Me.AutoBotsCampaignPointsInput.Size = New System.Drawing.Size(120, 20)
        Me.AutoBotsCampaignPointsInput.TabIndex = 2
        '
        'MaxAutoBotsCampaignPointsCheckBox
        '
        Me.MaxAutoBotsCampaignPointsCheckBox.AutoSize = True
        Me.MaxAutoBotsCampaignPointsCheckBox.Location = New System.Drawing.Point(144, 42)
        Me.MaxAutoBotsCampaignPointsCheckBox.Name = "MaxAutoBotsCampaignPointsCheckBox"
        Me.MaxAutoBotsCampaignPointsCheckBox.TabIndex = 3
        Me.MaxAutoBotsCampaignPointsCheckBox.Text = "Max AutoBots Campaign Points"
        '
        'DeceopticonsEnergonPointsInput
        '
        Me.DeceopticonsEnergonPointsInput.Location = New System.Drawing.Point(12, 72)
        Me.DeceopticonsEnergonPointsInput.Name = "DeceopticonsEnergonPointsInput"
        Me.DeceopticonsEnergonPointsInput.Size = New System.Drawing.Size(120, 20)
        Me.DeceopticonsEnergonPointsInput.TabIndex = 4
        '
        'MaxDeceopticonsEnergonPointsCheckBox
        '
        Me.MaxDeceopticonsEnergonPointsCheckBox.AutoSize = True
        Me.MaxDeceopticonsEnergonPointsCheckBox.Location = New System.Drawing.Point(144, 72)
        Me.MaxDeceopticonsEnergonPointsCheckBox.Name = "MaxDeceopticonsEnergonPointsCheckBox"
        Me.MaxDeceopticonsEnergonPointsCheckBox.TabIndex = 5
        Me.MaxDeceopticonsEnergonPointsCheckBox.Text = "Max Decepticons Energon Points"
        '
        'DeceopticonsCampaignPointsInput
        '
        Me.DeceopticonsCampaignPointsInput.Location = New System.Drawing.Point(12, 102)
        Me.DeceopticonsCampaignPointsInput.Name = "DeceopticonsCampaignPointsInput"
        Me.DeceopticonsCampaignPointsInput.Size = New System.Drawing.Size(120, 20)
        Me.DeceopticonsCampaignPointsInput.TabIndex = 6
        '
        'MaxDeceopticonsCampaignPointsCheckBox
        '
        Me.MaxDeceopticonsCampaignPointsCheckBox.AutoSize = True
        Me.MaxDeceopticonsCampaignPointsCheckBox.Location = New System.Drawing.Point(144, 102)
        Me.MaxDeceopticonsCampaignPointsCheckBox.Name = "MaxDeceopticonsCampaignPointsCheckBox"
        Me.MaxDeceopticonsCampaignPointsCheckBox.TabIndex = 7
        Me.MaxDeceopticonsCampaignPointsCheckBox.Text = "Max Decepticons Campaign Points"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'Transformers2
        '
        Me.ClientSize = New System.Drawing.Size(360, 155)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "Transformers2"
        Me.Text = "Transformers 2"
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
