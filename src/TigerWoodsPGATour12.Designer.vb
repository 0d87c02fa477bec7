<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TigerWoodsPGATour12
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTempoCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxSwingSpeedCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SwingSpeedInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TempoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents FeelInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxFeelCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend XPFile As String
    Friend SwingStatsFile As String
    Friend PuttingStatsFile As String
    Friend ShotStatsFile As String
    Friend PS5 As String
    Friend PS6 As String
    Friend PS7 As String
    Friend PS8 As String
    Friend PS9 As String
    Friend thePackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFileStream As IO.Stream
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend PS10 As String
    Friend PS11 As String
    Friend PS12 As String
    Friend PS13 As String
    Friend PS14 As String
    Friend PS15 As String
    Friend WithEvents PuttingSwingPlaneInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxPuttingSwingPlaneCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxGreenReadingCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxChokeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChokeInput As DevComponents.Editors.IntegerInput
    Friend WithEvents GreenReadingInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents XPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxSwingPlaneCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxBalanceCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BalanceInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SwingPlaneInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PowerBoostInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxPowerBoostCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TouchInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTouchCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxFadeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxDrawCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents DrawInput As DevComponents.Editors.IntegerInput
    Friend WithEvents FadeInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX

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
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.SwingSpeedInput = New DevComponents.Editors.IntegerInput()
        Me.MaxSwingSpeedCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.TempoInput = New DevComponents.Editors.IntegerInput()
        Me.MaxTempoCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.FeelInput = New DevComponents.Editors.IntegerInput()
        Me.MaxFeelCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.PuttingSwingPlaneInput = New DevComponents.Editors.IntegerInput()
        Me.MaxPuttingSwingPlaneCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.ChokeInput = New DevComponents.Editors.IntegerInput()
        Me.MaxChokeCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.GreenReadingInput = New DevComponents.Editors.IntegerInput()
        Me.MaxGreenReadingCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.BalanceInput = New DevComponents.Editors.IntegerInput()
        Me.MaxBalanceCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.PowerBoostInput = New DevComponents.Editors.IntegerInput()
        Me.MaxPowerBoostCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.SwingPlaneInput = New DevComponents.Editors.IntegerInput()
        Me.MaxSwingPlaneCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.FadeInput = New DevComponents.Editors.IntegerInput()
        Me.MaxFadeCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.DrawInput = New DevComponents.Editors.IntegerInput()
        Me.MaxDrawCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.TouchInput = New DevComponents.Editors.IntegerInput()
        Me.MaxTouchCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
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
        Me.MainPanel.Controls.Add(Me.LabelX2)
        Me.MainPanel.Controls.Add(Me.SwingSpeedInput)
        Me.MainPanel.Controls.Add(Me.MaxSwingSpeedCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX3)
        Me.MainPanel.Controls.Add(Me.TempoInput)
        Me.MainPanel.Controls.Add(Me.MaxTempoCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX4)
        Me.MainPanel.Controls.Add(Me.FeelInput)
        Me.MainPanel.Controls.Add(Me.MaxFeelCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX5)
        Me.MainPanel.Controls.Add(Me.PuttingSwingPlaneInput)
        Me.MainPanel.Controls.Add(Me.MaxPuttingSwingPlaneCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX6)
        Me.MainPanel.Controls.Add(Me.ChokeInput)
        Me.MainPanel.Controls.Add(Me.MaxChokeCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX7)
        Me.MainPanel.Controls.Add(Me.GreenReadingInput)
        Me.MainPanel.Controls.Add(Me.MaxGreenReadingCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX8)
        Me.MainPanel.Controls.Add(Me.BalanceInput)
        Me.MainPanel.Controls.Add(Me.MaxBalanceCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX9)
        Me.MainPanel.Controls.Add(Me.PowerBoostInput)
        Me.MainPanel.Controls.Add(Me.MaxPowerBoostCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX10)
        Me.MainPanel.Controls.Add(Me.SwingPlaneInput)
        Me.MainPanel.Controls.Add(Me.MaxSwingPlaneCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX11)
        Me.MainPanel.Controls.Add(Me.FadeInput)
        Me.MainPanel.Controls.Add(Me.MaxFadeCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX12)
        Me.MainPanel.Controls.Add(Me.DrawInput)
        Me.MainPanel.Controls.Add(Me.MaxDrawCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX13)
        Me.MainPanel.Controls.Add(Me.TouchInput)
        Me.MainPanel.Controls.Add(Me.MaxTouchCheckBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Enabled = False
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 15)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(130, 20)
        Me.LabelX1.Text = "XP:"
        '
        'XPInput
        '
        Me.XPInput.Location = New System.Drawing.Point(148, 14)
        Me.XPInput.Name = "XPInput"
        Me.XPInput.Size = New System.Drawing.Size(130, 20)
        Me.XPInput.TabIndex = 0
        '
        'MaxXPCheckBox
        '
        Me.MaxXPCheckBox.Location = New System.Drawing.Point(290, 14)
        Me.MaxXPCheckBox.Name = "MaxXPCheckBox"
        Me.MaxXPCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxXPCheckBox.TabIndex = 1
        Me.MaxXPCheckBox.Text = "Max"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(12, 41)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(130, 20)
        Me.LabelX2.Text = "Swing Speed:"
        '
        'SwingSpeedInput
        '
        Me.SwingSpeedInput.Location = New System.Drawing.Point(148, 40)
        Me.SwingSpeedInput.Name = "SwingSpeedInput"
        Me.SwingSpeedInput.Size = New System.Drawing.Size(130, 20)
        Me.SwingSpeedInput.TabIndex = 2
        '
        'MaxSwingSpeedCheckBox
        '
        Me.MaxSwingSpeedCheckBox.Location = New System.Drawing.Point(290, 40)
        Me.MaxSwingSpeedCheckBox.Name = "MaxSwingSpeedCheckBox"
        Me.MaxSwingSpeedCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxSwingSpeedCheckBox.TabIndex = 3
        Me.MaxSwingSpeedCheckBox.Text = "Max"
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(12, 67)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(130, 20)
        Me.LabelX3.Text = "Tempo:"
        '
        'TempoInput
        '
        Me.TempoInput.Location = New System.Drawing.Point(148, 66)
        Me.TempoInput.Name = "TempoInput"
        Me.TempoInput.Size = New System.Drawing.Size(130, 20)
        Me.TempoInput.TabIndex = 4
        '
        'MaxTempoCheckBox
        '
        Me.MaxTempoCheckBox.Location = New System.Drawing.Point(290, 66)
        Me.MaxTempoCheckBox.Name = "MaxTempoCheckBox"
        Me.MaxTempoCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxTempoCheckBox.TabIndex = 5
        Me.MaxTempoCheckBox.Text = "Max"
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(12, 93)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(130, 20)
        Me.LabelX4.Text = "Feel:"
        '
        'FeelInput
        '
        Me.FeelInput.Location = New System.Drawing.Point(148, 92)
        Me.FeelInput.Name = "FeelInput"
        Me.FeelInput.Size = New System.Drawing.Size(130, 20)
        Me.FeelInput.TabIndex = 6
        '
        'MaxFeelCheckBox
        '
        Me.MaxFeelCheckBox.Location = New System.Drawing.Point(290, 92)
        Me.MaxFeelCheckBox.Name = "MaxFeelCheckBox"
        Me.MaxFeelCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxFeelCheckBox.TabIndex = 7
        Me.MaxFeelCheckBox.Text = "Max"
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(12, 119)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(130, 20)
        Me.LabelX5.Text = "Putting Swing Plane:"
        '
        'PuttingSwingPlaneInput
        '
        Me.PuttingSwingPlaneInput.Location = New System.Drawing.Point(148, 118)
        Me.PuttingSwingPlaneInput.Name = "PuttingSwingPlaneInput"
        Me.PuttingSwingPlaneInput.Size = New System.Drawing.Size(130, 20)
        Me.PuttingSwingPlaneInput.TabIndex = 8
        '
        'MaxPuttingSwingPlaneCheckBox
        '
        Me.MaxPuttingSwingPlaneCheckBox.Location = New System.Drawing.Point(290, 118)
        Me.MaxPuttingSwingPlaneCheckBox.Name = "MaxPuttingSwingPlaneCheckBox"
        Me.MaxPuttingSwingPlaneCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxPuttingSwingPlaneCheckBox.TabIndex = 9
        Me.MaxPuttingSwingPlaneCheckBox.Text = "Max"
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(12, 145)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(130, 20)
        Me.LabelX6.Text = "Choke:"
        '
        'ChokeInput
        '
        Me.ChokeInput.Location = New System.Drawing.Point(148, 144)
        Me.ChokeInput.Name = "ChokeInput"
        Me.ChokeInput.Size = New System.Drawing.Size(130, 20)
        Me.ChokeInput.TabIndex = 10
        '
        'MaxChokeCheckBox
        '
        Me.MaxChokeCheckBox.Location = New System.Drawing.Point(290, 144)
        Me.MaxChokeCheckBox.Name = "MaxChokeCheckBox"
        Me.MaxChokeCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxChokeCheckBox.TabIndex = 11
        Me.MaxChokeCheckBox.Text = "Max"
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(12, 171)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(130, 20)
        Me.LabelX7.Text = "Green Reading:"
        '
        'GreenReadingInput
        '
        Me.GreenReadingInput.Location = New System.Drawing.Point(148, 170)
        Me.GreenReadingInput.Name = "GreenReadingInput"
        Me.GreenReadingInput.Size = New System.Drawing.Size(130, 20)
        Me.GreenReadingInput.TabIndex = 12
        '
        'MaxGreenReadingCheckBox
        '
        Me.MaxGreenReadingCheckBox.Location = New System.Drawing.Point(290, 170)
        Me.MaxGreenReadingCheckBox.Name = "MaxGreenReadingCheckBox"
        Me.MaxGreenReadingCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxGreenReadingCheckBox.TabIndex = 13
        Me.MaxGreenReadingCheckBox.Text = "Max"
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(12, 197)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(130, 20)
        Me.LabelX8.Text = "Balance:"
        '
        'BalanceInput
        '
        Me.BalanceInput.Location = New System.Drawing.Point(148, 196)
        Me.BalanceInput.Name = "BalanceInput"
        Me.BalanceInput.Size = New System.Drawing.Size(130, 20)
        Me.BalanceInput.TabIndex = 14
        '
        'MaxBalanceCheckBox
        '
        Me.MaxBalanceCheckBox.Location = New System.Drawing.Point(290, 196)
        Me.MaxBalanceCheckBox.Name = "MaxBalanceCheckBox"
        Me.MaxBalanceCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxBalanceCheckBox.TabIndex = 15
        Me.MaxBalanceCheckBox.Text = "Max"
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(12, 223)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(130, 20)
        Me.LabelX9.Text = "Power Boost:"
        '
        'PowerBoostInput
        '
        Me.PowerBoostInput.Location = New System.Drawing.Point(148, 222)
        Me.PowerBoostInput.Name = "PowerBoostInput"
        Me.PowerBoostInput.Size = New System.Drawing.Size(130, 20)
        Me.PowerBoostInput.TabIndex = 16
        '
        'MaxPowerBoostCheckBox
        '
        Me.MaxPowerBoostCheckBox.Location = New System.Drawing.Point(290, 222)
        Me.MaxPowerBoostCheckBox.Name = "MaxPowerBoostCheckBox"
        Me.MaxPowerBoostCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxPowerBoostCheckBox.TabIndex = 17
        Me.MaxPowerBoostCheckBox.Text = "Max"
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(12, 249)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(130, 20)
        Me.LabelX10.Text = "Swing Plane:"
        '
        'SwingPlaneInput
        '
        Me.SwingPlaneInput.Location = New System.Drawing.Point(148, 248)
        Me.SwingPlaneInput.Name = "SwingPlaneInput"
        Me.SwingPlaneInput.Size = New System.Drawing.Size(130, 20)
        Me.SwingPlaneInput.TabIndex = 18
        '
        'MaxSwingPlaneCheckBox
        '
        Me.MaxSwingPlaneCheckBox.Location = New System.Drawing.Point(290, 248)
        Me.MaxSwingPlaneCheckBox.Name = "MaxSwingPlaneCheckBox"
        Me.MaxSwingPlaneCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxSwingPlaneCheckBox.TabIndex = 19
        Me.MaxSwingPlaneCheckBox.Text = "Max"
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(12, 275)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(130, 20)
        Me.LabelX11.Text = "Fade:"
        '
        'FadeInput
        '
        Me.FadeInput.Location = New System.Drawing.Point(148, 274)
        Me.FadeInput.Name = "FadeInput"
        Me.FadeInput.Size = New System.Drawing.Size(130, 20)
        Me.FadeInput.TabIndex = 20
        '
        'MaxFadeCheckBox
        '
        Me.MaxFadeCheckBox.Location = New System.Drawing.Point(290, 274)
        Me.MaxFadeCheckBox.Name = "MaxFadeCheckBox"
        Me.MaxFadeCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxFadeCheckBox.TabIndex = 21
        Me.MaxFadeCheckBox.Text = "Max"
        '
        'LabelX12
        '
        Me.LabelX12.Location = New System.Drawing.Point(12, 301)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(130, 20)
        Me.LabelX12.Text = "Draw:"
        '
        'DrawInput
        '
        Me.DrawInput.Location = New System.Drawing.Point(148, 300)
        Me.DrawInput.Name = "DrawInput"
        Me.DrawInput.Size = New System.Drawing.Size(130, 20)
        Me.DrawInput.TabIndex = 22
        '
        'MaxDrawCheckBox
        '
        Me.MaxDrawCheckBox.Location = New System.Drawing.Point(290, 300)
        Me.MaxDrawCheckBox.Name = "MaxDrawCheckBox"
        Me.MaxDrawCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxDrawCheckBox.TabIndex = 23
        Me.MaxDrawCheckBox.Text = "Max"
        '
        'LabelX13
        '
        Me.LabelX13.Location = New System.Drawing.Point(12, 327)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(130, 20)
        Me.LabelX13.Text = "Touch:"
        '
        'TouchInput
        '
        Me.TouchInput.Location = New System.Drawing.Point(148, 326)
        Me.TouchInput.Name = "TouchInput"
        Me.TouchInput.Size = New System.Drawing.Size(130, 20)
        Me.TouchInput.TabIndex = 24
        '
        'MaxTouchCheckBox
        '
        Me.MaxTouchCheckBox.Location = New System.Drawing.Point(290, 326)
        Me.MaxTouchCheckBox.Name = "MaxTouchCheckBox"
        Me.MaxTouchCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.MaxTouchCheckBox.TabIndex = 25
        Me.MaxTouchCheckBox.Text = "Max"
        '
        'TigerWoodsPGATour12
        '
        Me.ClientSize = New System.Drawing.Size(360, 393)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "TigerWoodsPGATour12"
        Me.Text = "Tiger Woods PGA Tour 12"
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
