<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaintsRow1
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents large_softdrinkComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents MaxAmmoPistolCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chicken_bazoomsComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents the_fistComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents burgeraComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents MaxAmmoRifleCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxAmmoSpecialCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxAmmoShotgunCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxAmmoThrownCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxAmmoSMGCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents large_softdrinkComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents the_fistComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents burgeraComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents large_softdrinkComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents burgeraComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents chicken_bazoomsComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents burgeraComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents chicken_bazoomsComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents the_fistComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents chicken_bazoomsComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents large_softdrinkComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents PistolAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TextBoxX8 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX9 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX11 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX10 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SpecialAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ThrownAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents RifleAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SMGAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ShotgunAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents the_fistComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents GetCompleteSave As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents hennessyComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents gin_n_juiceComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents spliffComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents pipeComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents bluntComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents bongComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents spas12bComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents spas12ComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents twelve_gaugeComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents krystalComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem40oz1 As DevComponents.Editors.ComboItem
    Friend WithEvents bluntComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents spliffComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents pipeComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem40oz3 As DevComponents.Editors.ComboItem
    Friend WithEvents DPad3ComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents hennessyComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem40oz2 As DevComponents.Editors.ComboItem
    Friend WithEvents DPad2ComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents krystalComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents gin_n_juiceComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents bongComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents pimpcaneComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents ThrownComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SpecialComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents DPad1ComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents baseball_batComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents knifeComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents RifleComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents MeleeComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private components As System.ComponentModel.IContainer
    Friend WithEvents PistolComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ShotGunComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SMGComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents mac10ComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents desert_eagle_goldComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents tec9ComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents pump_action_shotgunComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents tec9bComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents desert_eagleComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents nightstickComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents tire_ironComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents berettaComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents magnumComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents glockComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pipe_bombComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxMoneyCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents InfiniteRespectCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MoneyInput As DevComponents.Editors.IntegerInput
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents molotovComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents DPad4ComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents pipeComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem40oz4 As DevComponents.Editors.ComboItem
    Friend WithEvents bongComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents krystalComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents bluntComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents bongComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents krystalComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents gin_n_juiceComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents spliffComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents hennessyComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents sniper_rifleComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents m16ComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents rpg_laserComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents grenadeComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents rpg_launcherComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents ak47ComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents hennessyComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents gin_n_juiceComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents spliffComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents pipeComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents bluntComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem12 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem13 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem17 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem18 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem19 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem20 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem21 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem22 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem25 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem26 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem27 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem28 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem29 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem30 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem31 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem32 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem33 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem34 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem35 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem36 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem37 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem38 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem39 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem40 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem41 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem42 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem43 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem44 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem45 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem46 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem47 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem48 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem49 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem50 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem51 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem52 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem53 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem54 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem55 As DevComponents.Editors.ComboItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.OpenFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.CloseFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.MoneyInput = New DevComponents.Editors.IntegerInput()
        Me.MaxMoneyCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.InfiniteRespectCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.MeleeComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.PistolComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PistolAmmoInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAmmoPistolCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.RifleComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.RifleAmmoInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAmmoRifleCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.SMGComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.SMGAmmoInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAmmoSMGCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.ShotGunComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ShotgunAmmoInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAmmoShotgunCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.ThrownComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ThrownAmmoInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAmmoThrownCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.SpecialComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.SpecialAmmoInput = New DevComponents.Editors.IntegerInput()
        Me.MaxAmmoSpecialCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.DPad1ComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.DPad2ComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.DPad3ComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.DPad4ComboBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.baseball_batComboItem = New DevComponents.Editors.ComboItem()
        Me.knifeComboItem = New DevComponents.Editors.ComboItem()
        Me.pimpcaneComboItem = New DevComponents.Editors.ComboItem()
        Me.mac10ComboItem = New DevComponents.Editors.ComboItem()
        Me.desert_eagle_goldComboItem = New DevComponents.Editors.ComboItem()
        Me.tec9ComboItem = New DevComponents.Editors.ComboItem()
        Me.pump_action_shotgunComboItem = New DevComponents.Editors.ComboItem()
        Me.tec9bComboItem = New DevComponents.Editors.ComboItem()
        Me.desert_eagleComboItem = New DevComponents.Editors.ComboItem()
        Me.nightstickComboItem = New DevComponents.Editors.ComboItem()
        Me.tire_ironComboItem = New DevComponents.Editors.ComboItem()
        Me.berettaComboItem = New DevComponents.Editors.ComboItem()
        Me.magnumComboItem = New DevComponents.Editors.ComboItem()
        Me.glockComboItem = New DevComponents.Editors.ComboItem()
        Me.sniper_rifleComboItem = New DevComponents.Editors.ComboItem()
        Me.m16ComboItem = New DevComponents.Editors.ComboItem()
        Me.rpg_laserComboItem = New DevComponents.Editors.ComboItem()
        Me.grenadeComboItem = New DevComponents.Editors.ComboItem()
        Me.rpg_launcherComboItem = New DevComponents.Editors.ComboItem()
        Me.ak47ComboItem = New DevComponents.Editors.ComboItem()
        Me.pipe_bombComboItem = New DevComponents.Editors.ComboItem()
        Me.spas12ComboItem = New DevComponents.Editors.ComboItem()
        Me.spas12bComboItem = New DevComponents.Editors.ComboItem()
        Me.twelve_gaugeComboItem = New DevComponents.Editors.ComboItem()
        Me.molotovComboItem = New DevComponents.Editors.ComboItem()
        Me.hennessyComboItem1 = New DevComponents.Editors.ComboItem()
        Me.gin_n_juiceComboItem1 = New DevComponents.Editors.ComboItem()
        Me.spliffComboItem1 = New DevComponents.Editors.ComboItem()
        Me.pipeComboItem1 = New DevComponents.Editors.ComboItem()
        Me.bluntComboItem1 = New DevComponents.Editors.ComboItem()
        Me.bongComboItem1 = New DevComponents.Editors.ComboItem()
        Me.krystalComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem40oz1 = New DevComponents.Editors.ComboItem()
        Me.large_softdrinkComboItem1 = New DevComponents.Editors.ComboItem()
        Me.burgeraComboItem1 = New DevComponents.Editors.ComboItem()
        Me.chicken_bazoomsComboItem1 = New DevComponents.Editors.ComboItem()
        Me.the_fistComboItem1 = New DevComponents.Editors.ComboItem()
        Me.hennessyComboItem2 = New DevComponents.Editors.ComboItem()
        Me.gin_n_juiceComboItem2 = New DevComponents.Editors.ComboItem()
        Me.spliffComboItem2 = New DevComponents.Editors.ComboItem()
        Me.pipeComboItem2 = New DevComponents.Editors.ComboItem()
        Me.bluntComboItem2 = New DevComponents.Editors.ComboItem()
        Me.bongComboItem2 = New DevComponents.Editors.ComboItem()
        Me.krystalComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem40oz2 = New DevComponents.Editors.ComboItem()
        Me.large_softdrinkComboItem2 = New DevComponents.Editors.ComboItem()
        Me.burgeraComboItem2 = New DevComponents.Editors.ComboItem()
        Me.chicken_bazoomsComboItem2 = New DevComponents.Editors.ComboItem()
        Me.the_fistComboItem2 = New DevComponents.Editors.ComboItem()
        Me.hennessyComboItem3 = New DevComponents.Editors.ComboItem()
        Me.gin_n_juiceComboItem3 = New DevComponents.Editors.ComboItem()
        Me.spliffComboItem3 = New DevComponents.Editors.ComboItem()
        Me.pipeComboItem3 = New DevComponents.Editors.ComboItem()
        Me.bluntComboItem3 = New DevComponents.Editors.ComboItem()
        Me.bongComboItem3 = New DevComponents.Editors.ComboItem()
        Me.krystalComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem40oz3 = New DevComponents.Editors.ComboItem()
        Me.large_softdrinkComboItem3 = New DevComponents.Editors.ComboItem()
        Me.burgeraComboItem3 = New DevComponents.Editors.ComboItem()
        Me.chicken_bazoomsComboItem3 = New DevComponents.Editors.ComboItem()
        Me.the_fistComboItem3 = New DevComponents.Editors.ComboItem()
        Me.hennessyComboItem4 = New DevComponents.Editors.ComboItem()
        Me.gin_n_juiceComboItem4 = New DevComponents.Editors.ComboItem()
        Me.spliffComboItem4 = New DevComponents.Editors.ComboItem()
        Me.pipeComboItem4 = New DevComponents.Editors.ComboItem()
        Me.bluntComboItem4 = New DevComponents.Editors.ComboItem()
        Me.bongComboItem4 = New DevComponents.Editors.ComboItem()
        Me.krystalComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem40oz4 = New DevComponents.Editors.ComboItem()
        Me.large_softdrinkComboItem4 = New DevComponents.Editors.ComboItem()
        Me.burgeraComboItem4 = New DevComponents.Editors.ComboItem()
        Me.chicken_bazoomsComboItem4 = New DevComponents.Editors.ComboItem()
        Me.the_fistComboItem4 = New DevComponents.Editors.ComboItem()
        Me.Bar1.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'Bar1
        '
        Me.Bar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileButton, Me.SaveFileButton, Me.CloseFileButton})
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
        'SaveFileButton
        '
        Me.SaveFileButton.Name = "SaveFileButton"
        Me.SaveFileButton.Text = "Save"
        '
        'CloseFileButton
        '
        Me.CloseFileButton.Name = "CloseFileButton"
        Me.CloseFileButton.Text = "Close"
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.LabelX1)
        Me.MainPanel.Controls.Add(Me.MoneyInput)
        Me.MainPanel.Controls.Add(Me.MaxMoneyCheckBox)
        Me.MainPanel.Controls.Add(Me.InfiniteRespectCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX2)
        Me.MainPanel.Controls.Add(Me.MeleeComboBox)
        Me.MainPanel.Controls.Add(Me.LabelX3)
        Me.MainPanel.Controls.Add(Me.PistolComboBox)
        Me.MainPanel.Controls.Add(Me.PistolAmmoInput)
        Me.MainPanel.Controls.Add(Me.MaxAmmoPistolCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX4)
        Me.MainPanel.Controls.Add(Me.RifleComboBox)
        Me.MainPanel.Controls.Add(Me.RifleAmmoInput)
        Me.MainPanel.Controls.Add(Me.MaxAmmoRifleCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX5)
        Me.MainPanel.Controls.Add(Me.SMGComboBox)
        Me.MainPanel.Controls.Add(Me.SMGAmmoInput)
        Me.MainPanel.Controls.Add(Me.MaxAmmoSMGCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX6)
        Me.MainPanel.Controls.Add(Me.ShotGunComboBox)
        Me.MainPanel.Controls.Add(Me.ShotgunAmmoInput)
        Me.MainPanel.Controls.Add(Me.MaxAmmoShotgunCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX7)
        Me.MainPanel.Controls.Add(Me.ThrownComboBox)
        Me.MainPanel.Controls.Add(Me.ThrownAmmoInput)
        Me.MainPanel.Controls.Add(Me.MaxAmmoThrownCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX8)
        Me.MainPanel.Controls.Add(Me.SpecialComboBox)
        Me.MainPanel.Controls.Add(Me.SpecialAmmoInput)
        Me.MainPanel.Controls.Add(Me.MaxAmmoSpecialCheckBox)
        Me.MainPanel.Controls.Add(Me.LabelX9)
        Me.MainPanel.Controls.Add(Me.DPad1ComboBox)
        Me.MainPanel.Controls.Add(Me.DPad2ComboBox)
        Me.MainPanel.Controls.Add(Me.DPad3ComboBox)
        Me.MainPanel.Controls.Add(Me.DPad4ComboBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 25)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(600, 300)
        Me.MainPanel.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(80, 20)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Money"
        '
        'MoneyInput
        '
        Me.MoneyInput.Location = New System.Drawing.Point(100, 10)
        Me.MoneyInput.Name = "MoneyInput"
        Me.MoneyInput.Size = New System.Drawing.Size(120, 20)
        Me.MoneyInput.TabIndex = 1
        '
        'MaxMoneyCheckBox
        '
        Me.MaxMoneyCheckBox.Location = New System.Drawing.Point(235, 10)
        Me.MaxMoneyCheckBox.Name = "MaxMoneyCheckBox"
        Me.MaxMoneyCheckBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxMoneyCheckBox.TabIndex = 2
        Me.MaxMoneyCheckBox.Text = "Max Money"
        '
        'InfiniteRespectCheckBox
        '
        Me.InfiniteRespectCheckBox.Location = New System.Drawing.Point(345, 10)
        Me.InfiniteRespectCheckBox.Name = "InfiniteRespectCheckBox"
        Me.InfiniteRespectCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.InfiniteRespectCheckBox.TabIndex = 3
        Me.InfiniteRespectCheckBox.Text = "Infinite Respect"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(12, 47)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(80, 20)
        Me.LabelX2.TabIndex = 4
        Me.LabelX2.Text = "Melee"
        '
        'MeleeComboBox
        '
        Me.MeleeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MeleeComboBox.Items.AddRange(New Object() {Me.baseball_batComboItem, Me.knifeComboItem, Me.pimpcaneComboItem, Me.mac10ComboItem, Me.desert_eagle_goldComboItem, Me.tec9ComboItem, Me.pump_action_shotgunComboItem, Me.tec9bComboItem, Me.desert_eagleComboItem, Me.nightstickComboItem, Me.tire_ironComboItem, Me.berettaComboItem, Me.magnumComboItem, Me.glockComboItem, Me.sniper_rifleComboItem, Me.m16ComboItem, Me.rpg_laserComboItem, Me.grenadeComboItem, Me.rpg_launcherComboItem, Me.ak47ComboItem, Me.pipe_bombComboItem, Me.spas12ComboItem, Me.spas12bComboItem, Me.twelve_gaugeComboItem, Me.molotovComboItem})
        Me.MeleeComboBox.Location = New System.Drawing.Point(100, 45)
        Me.MeleeComboBox.Name = "MeleeComboBox"
        Me.MeleeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.MeleeComboBox.TabIndex = 5
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(12, 77)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(80, 20)
        Me.LabelX3.TabIndex = 6
        Me.LabelX3.Text = "Pistol"
        '
        'PistolComboBox
        '
        Me.PistolComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PistolComboBox.Items.AddRange(New Object() {Me.baseball_batComboItem, Me.knifeComboItem, Me.pimpcaneComboItem, Me.mac10ComboItem, Me.desert_eagle_goldComboItem, Me.tec9ComboItem, Me.pump_action_shotgunComboItem, Me.tec9bComboItem, Me.desert_eagleComboItem, Me.nightstickComboItem, Me.tire_ironComboItem, Me.berettaComboItem, Me.magnumComboItem, Me.glockComboItem, Me.sniper_rifleComboItem, Me.m16ComboItem, Me.rpg_laserComboItem, Me.grenadeComboItem, Me.rpg_launcherComboItem, Me.ak47ComboItem, Me.pipe_bombComboItem, Me.spas12ComboItem, Me.spas12bComboItem, Me.twelve_gaugeComboItem, Me.molotovComboItem})
        Me.PistolComboBox.Location = New System.Drawing.Point(100, 75)
        Me.PistolComboBox.Name = "PistolComboBox"
        Me.PistolComboBox.Size = New System.Drawing.Size(200, 21)
        Me.PistolComboBox.TabIndex = 7
        '
        'PistolAmmoInput
        '
        Me.PistolAmmoInput.Location = New System.Drawing.Point(315, 75)
        Me.PistolAmmoInput.Name = "PistolAmmoInput"
        Me.PistolAmmoInput.Size = New System.Drawing.Size(90, 20)
        Me.PistolAmmoInput.TabIndex = 8
        '
        'MaxAmmoPistolCheckBox
        '
        Me.MaxAmmoPistolCheckBox.Location = New System.Drawing.Point(420, 75)
        Me.MaxAmmoPistolCheckBox.Name = "MaxAmmoPistolCheckBox"
        Me.MaxAmmoPistolCheckBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxAmmoPistolCheckBox.TabIndex = 9
        Me.MaxAmmoPistolCheckBox.Text = "Max Ammo"
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(12, 107)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(80, 20)
        Me.LabelX4.TabIndex = 10
        Me.LabelX4.Text = "Rifle"
        '
        'RifleComboBox
        '
        Me.RifleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RifleComboBox.Items.AddRange(New Object() {Me.baseball_batComboItem, Me.knifeComboItem, Me.pimpcaneComboItem, Me.mac10ComboItem, Me.desert_eagle_goldComboItem, Me.tec9ComboItem, Me.pump_action_shotgunComboItem, Me.tec9bComboItem, Me.desert_eagleComboItem, Me.nightstickComboItem, Me.tire_ironComboItem, Me.berettaComboItem, Me.magnumComboItem, Me.glockComboItem, Me.sniper_rifleComboItem, Me.m16ComboItem, Me.rpg_laserComboItem, Me.grenadeComboItem, Me.rpg_launcherComboItem, Me.ak47ComboItem, Me.pipe_bombComboItem, Me.spas12ComboItem, Me.spas12bComboItem, Me.twelve_gaugeComboItem, Me.molotovComboItem})
        Me.RifleComboBox.Location = New System.Drawing.Point(100, 105)
        Me.RifleComboBox.Name = "RifleComboBox"
        Me.RifleComboBox.Size = New System.Drawing.Size(200, 21)
        Me.RifleComboBox.TabIndex = 11
        '
        'RifleAmmoInput
        '
        Me.RifleAmmoInput.Location = New System.Drawing.Point(315, 105)
        Me.RifleAmmoInput.Name = "RifleAmmoInput"
        Me.RifleAmmoInput.Size = New System.Drawing.Size(90, 20)
        Me.RifleAmmoInput.TabIndex = 12
        '
        'MaxAmmoRifleCheckBox
        '
        Me.MaxAmmoRifleCheckBox.Location = New System.Drawing.Point(420, 105)
        Me.MaxAmmoRifleCheckBox.Name = "MaxAmmoRifleCheckBox"
        Me.MaxAmmoRifleCheckBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxAmmoRifleCheckBox.TabIndex = 13
        Me.MaxAmmoRifleCheckBox.Text = "Max Ammo"
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(12, 137)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(80, 20)
        Me.LabelX5.TabIndex = 14
        Me.LabelX5.Text = "SMG"
        '
        'SMGComboBox
        '
        Me.SMGComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SMGComboBox.Items.AddRange(New Object() {Me.baseball_batComboItem, Me.knifeComboItem, Me.pimpcaneComboItem, Me.mac10ComboItem, Me.desert_eagle_goldComboItem, Me.tec9ComboItem, Me.pump_action_shotgunComboItem, Me.tec9bComboItem, Me.desert_eagleComboItem, Me.nightstickComboItem, Me.tire_ironComboItem, Me.berettaComboItem, Me.magnumComboItem, Me.glockComboItem, Me.sniper_rifleComboItem, Me.m16ComboItem, Me.rpg_laserComboItem, Me.grenadeComboItem, Me.rpg_launcherComboItem, Me.ak47ComboItem, Me.pipe_bombComboItem, Me.spas12ComboItem, Me.spas12bComboItem, Me.twelve_gaugeComboItem, Me.molotovComboItem})
        Me.SMGComboBox.Location = New System.Drawing.Point(100, 135)
        Me.SMGComboBox.Name = "SMGComboBox"
        Me.SMGComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SMGComboBox.TabIndex = 15
        '
        'SMGAmmoInput
        '
        Me.SMGAmmoInput.Location = New System.Drawing.Point(315, 135)
        Me.SMGAmmoInput.Name = "SMGAmmoInput"
        Me.SMGAmmoInput.Size = New System.Drawing.Size(90, 20)
        Me.SMGAmmoInput.TabIndex = 16
        '
        'MaxAmmoSMGCheckBox
        '
        Me.MaxAmmoSMGCheckBox.Location = New System.Drawing.Point(420, 135)
        Me.MaxAmmoSMGCheckBox.Name = "MaxAmmoSMGCheckBox"
        Me.MaxAmmoSMGCheckBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxAmmoSMGCheckBox.TabIndex = 17
        Me.MaxAmmoSMGCheckBox.Text = "Max Ammo"
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(12, 167)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(80, 20)
        Me.LabelX6.TabIndex = 18
        Me.LabelX6.Text = "Shotgun"
        '
        'ShotGunComboBox
        '
        Me.ShotGunComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShotGunComboBox.Items.AddRange(New Object() {Me.baseball_batComboItem, Me.knifeComboItem, Me.pimpcaneComboItem, Me.mac10ComboItem, Me.desert_eagle_goldComboItem, Me.tec9ComboItem, Me.pump_action_shotgunComboItem, Me.tec9bComboItem, Me.desert_eagleComboItem, Me.nightstickComboItem, Me.tire_ironComboItem, Me.berettaComboItem, Me.magnumComboItem, Me.glockComboItem, Me.sniper_rifleComboItem, Me.m16ComboItem, Me.rpg_laserComboItem, Me.grenadeComboItem, Me.rpg_launcherComboItem, Me.ak47ComboItem, Me.pipe_bombComboItem, Me.spas12ComboItem, Me.spas12bComboItem, Me.twelve_gaugeComboItem, Me.molotovComboItem})
        Me.ShotGunComboBox.Location = New System.Drawing.Point(100, 165)
        Me.ShotGunComboBox.Name = "ShotGunComboBox"
        Me.ShotGunComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ShotGunComboBox.TabIndex = 19
        '
        'ShotgunAmmoInput
        '
        Me.ShotgunAmmoInput.Location = New System.Drawing.Point(315, 165)
        Me.ShotgunAmmoInput.Name = "ShotgunAmmoInput"
        Me.ShotgunAmmoInput.Size = New System.Drawing.Size(90, 20)
        Me.ShotgunAmmoInput.TabIndex = 20
        '
        'MaxAmmoShotgunCheckBox
        '
        Me.MaxAmmoShotgunCheckBox.Location = New System.Drawing.Point(420, 165)
        Me.MaxAmmoShotgunCheckBox.Name = "MaxAmmoShotgunCheckBox"
        Me.MaxAmmoShotgunCheckBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxAmmoShotgunCheckBox.TabIndex = 21
        Me.MaxAmmoShotgunCheckBox.Text = "Max Ammo"
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(12, 197)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(80, 20)
        Me.LabelX7.TabIndex = 22
        Me.LabelX7.Text = "Thrown"
        '
        'ThrownComboBox
        '
        Me.ThrownComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ThrownComboBox.Items.AddRange(New Object() {Me.baseball_batComboItem, Me.knifeComboItem, Me.pimpcaneComboItem, Me.mac10ComboItem, Me.desert_eagle_goldComboItem, Me.tec9ComboItem, Me.pump_action_shotgunComboItem, Me.tec9bComboItem, Me.desert_eagleComboItem, Me.nightstickComboItem, Me.tire_ironComboItem, Me.berettaComboItem, Me.magnumComboItem, Me.glockComboItem, Me.sniper_rifleComboItem, Me.m16ComboItem, Me.rpg_laserComboItem, Me.grenadeComboItem, Me.rpg_launcherComboItem, Me.ak47ComboItem, Me.pipe_bombComboItem, Me.spas12ComboItem, Me.spas12bComboItem, Me.twelve_gaugeComboItem, Me.molotovComboItem})
        Me.ThrownComboBox.Location = New System.Drawing.Point(100, 195)
        Me.ThrownComboBox.Name = "ThrownComboBox"
        Me.ThrownComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ThrownComboBox.TabIndex = 23
        '
        'ThrownAmmoInput
        '
        Me.ThrownAmmoInput.Location = New System.Drawing.Point(315, 195)
        Me.ThrownAmmoInput.Name = "ThrownAmmoInput"
        Me.ThrownAmmoInput.Size = New System.Drawing.Size(90, 20)
        Me.ThrownAmmoInput.TabIndex = 24
        '
        'MaxAmmoThrownCheckBox
        '
        Me.MaxAmmoThrownCheckBox.Location = New System.Drawing.Point(420, 195)
        Me.MaxAmmoThrownCheckBox.Name = "MaxAmmoThrownCheckBox"
        Me.MaxAmmoThrownCheckBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxAmmoThrownCheckBox.TabIndex = 25
        Me.MaxAmmoThrownCheckBox.Text = "Max Ammo"
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(12, 227)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(80, 20)
        Me.LabelX8.TabIndex = 26
        Me.LabelX8.Text = "Special"
        '
        'SpecialComboBox
        '
        Me.SpecialComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SpecialComboBox.Items.AddRange(New Object() {Me.baseball_batComboItem, Me.knifeComboItem, Me.pimpcaneComboItem, Me.mac10ComboItem, Me.desert_eagle_goldComboItem, Me.tec9ComboItem, Me.pump_action_shotgunComboItem, Me.tec9bComboItem, Me.desert_eagleComboItem, Me.nightstickComboItem, Me.tire_ironComboItem, Me.berettaComboItem, Me.magnumComboItem, Me.glockComboItem, Me.sniper_rifleComboItem, Me.m16ComboItem, Me.rpg_laserComboItem, Me.grenadeComboItem, Me.rpg_launcherComboItem, Me.ak47ComboItem, Me.pipe_bombComboItem, Me.spas12ComboItem, Me.spas12bComboItem, Me.twelve_gaugeComboItem, Me.molotovComboItem})
        Me.SpecialComboBox.Location = New System.Drawing.Point(100, 225)
        Me.SpecialComboBox.Name = "SpecialComboBox"
        Me.SpecialComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SpecialComboBox.TabIndex = 27
        '
        'SpecialAmmoInput
        '
        Me.SpecialAmmoInput.Location = New System.Drawing.Point(315, 225)
        Me.SpecialAmmoInput.Name = "SpecialAmmoInput"
        Me.SpecialAmmoInput.Size = New System.Drawing.Size(90, 20)
        Me.SpecialAmmoInput.TabIndex = 28
        '
        'MaxAmmoSpecialCheckBox
        '
        Me.MaxAmmoSpecialCheckBox.Location = New System.Drawing.Point(420, 225)
        Me.MaxAmmoSpecialCheckBox.Name = "MaxAmmoSpecialCheckBox"
        Me.MaxAmmoSpecialCheckBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxAmmoSpecialCheckBox.TabIndex = 29
        Me.MaxAmmoSpecialCheckBox.Text = "Max Ammo"
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(12, 257)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(80, 20)
        Me.LabelX9.TabIndex = 30
        Me.LabelX9.Text = "D-Pad"
        '
        'DPad1ComboBox
        '
        Me.DPad1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DPad1ComboBox.Items.AddRange(New Object() {Me.hennessyComboItem1, Me.gin_n_juiceComboItem1, Me.spliffComboItem1, Me.pipeComboItem1, Me.bluntComboItem1, Me.bongComboItem1, Me.krystalComboItem1, Me.ComboItem40oz1, Me.large_softdrinkComboItem1, Me.burgeraComboItem1, Me.chicken_bazoomsComboItem1, Me.the_fistComboItem1})
        Me.DPad1ComboBox.Location = New System.Drawing.Point(100, 255)
        Me.DPad1ComboBox.Name = "DPad1ComboBox"
        Me.DPad1ComboBox.Size = New System.Drawing.Size(115, 21)
        Me.DPad1ComboBox.TabIndex = 31
        '
        'DPad2ComboBox
        '
        Me.DPad2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DPad2ComboBox.Items.AddRange(New Object() {Me.hennessyComboItem2, Me.gin_n_juiceComboItem2, Me.spliffComboItem2, Me.pipeComboItem2, Me.bluntComboItem2, Me.bongComboItem2, Me.krystalComboItem2, Me.ComboItem40oz2, Me.large_softdrinkComboItem2, Me.burgeraComboItem2, Me.chicken_bazoomsComboItem2, Me.the_fistComboItem2})
        Me.DPad2ComboBox.Location = New System.Drawing.Point(222, 255)
        Me.DPad2ComboBox.Name = "DPad2ComboBox"
        Me.DPad2ComboBox.Size = New System.Drawing.Size(115, 21)
        Me.DPad2ComboBox.TabIndex = 32
        '
        'DPad3ComboBox
        '
        Me.DPad3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DPad3ComboBox.Items.AddRange(New Object() {Me.hennessyComboItem3, Me.gin_n_juiceComboItem3, Me.spliffComboItem3, Me.pipeComboItem3, Me.bluntComboItem3, Me.bongComboItem3, Me.krystalComboItem3, Me.ComboItem40oz3, Me.large_softdrinkComboItem3, Me.burgeraComboItem3, Me.chicken_bazoomsComboItem3, Me.the_fistComboItem3})
        Me.DPad3ComboBox.Location = New System.Drawing.Point(344, 255)
        Me.DPad3ComboBox.Name = "DPad3ComboBox"
        Me.DPad3ComboBox.Size = New System.Drawing.Size(115, 21)
        Me.DPad3ComboBox.TabIndex = 33
        '
        'DPad4ComboBox
        '
        Me.DPad4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DPad4ComboBox.Items.AddRange(New Object() {Me.hennessyComboItem4, Me.gin_n_juiceComboItem4, Me.spliffComboItem4, Me.pipeComboItem4, Me.bluntComboItem4, Me.bongComboItem4, Me.krystalComboItem4, Me.ComboItem40oz4, Me.large_softdrinkComboItem4, Me.burgeraComboItem4, Me.chicken_bazoomsComboItem4, Me.the_fistComboItem4})
        Me.DPad4ComboBox.Location = New System.Drawing.Point(466, 255)
        Me.DPad4ComboBox.Name = "DPad4ComboBox"
        Me.DPad4ComboBox.Size = New System.Drawing.Size(115, 21)
        Me.DPad4ComboBox.TabIndex = 34
        '
        'baseball_batComboItem
        '
        Me.baseball_batComboItem.Text = "Baseball Bat"
        '
        'knifeComboItem
        '
        Me.knifeComboItem.Text = "Knife"
        '
        'pimpcaneComboItem
        '
        Me.pimpcaneComboItem.Text = "Pimp Cane"
        '
        'mac10ComboItem
        '
        Me.mac10ComboItem.Text = "Mac - 10"
        '
        'desert_eagle_goldComboItem
        '
        Me.desert_eagle_goldComboItem.Text = "Desert Eagle Gold"
        '
        'tec9ComboItem
        '
        Me.tec9ComboItem.Text = "Tec - 9"
        '
        'pump_action_shotgunComboItem
        '
        Me.pump_action_shotgunComboItem.Text = "Pump Action Shotgun"
        '
        'tec9bComboItem
        '
        Me.tec9bComboItem.Text = "Tec - 9b"
        '
        'desert_eagleComboItem
        '
        Me.desert_eagleComboItem.Text = "Desert Eagle"
        '
        'nightstickComboItem
        '
        Me.nightstickComboItem.Text = "Nightstick"
        '
        'tire_ironComboItem
        '
        Me.tire_ironComboItem.Text = "Tire Iron"
        '
        'berettaComboItem
        '
        Me.berettaComboItem.Text = "Beretta"
        '
        'magnumComboItem
        '
        Me.magnumComboItem.Text = "Magnum"
        '
        'glockComboItem
        '
        Me.glockComboItem.Text = "Glock"
        '
        'sniper_rifleComboItem
        '
        Me.sniper_rifleComboItem.Text = "Sniper Rifle"
        '
        'm16ComboItem
        '
        Me.m16ComboItem.Text = "M16"
        '
        'rpg_laserComboItem
        '
        Me.rpg_laserComboItem.Text = "Rpg Laser"
        '
        'grenadeComboItem
        '
        Me.grenadeComboItem.Text = "Grenade"
        '
        'rpg_launcherComboItem
        '
        Me.rpg_launcherComboItem.Text = "Rpg Launcher"
        '
        'ak47ComboItem
        '
        Me.ak47ComboItem.Text = "AK - 47"
        '
        'pipe_bombComboItem
        '
        Me.pipe_bombComboItem.Text = "Pipe Bomb"
        '
        'spas12ComboItem
        '
        Me.spas12ComboItem.Text = "12.7mm Pump - Action"
        '
        'spas12bComboItem
        '
        Me.spas12bComboItem.Text = "12.7mm Pump - Action b"
        '
        'twelve_gaugeComboItem
        '
        Me.twelve_gaugeComboItem.Text = "12 Gauge"
        '
        'molotovComboItem
        '
        Me.molotovComboItem.Text = "Molotov"
        '
        'hennessyComboItem1
        '
        Me.hennessyComboItem1.Text = "Hennessy"
        '
        'gin_n_juiceComboItem1
        '
        Me.gin_n_juiceComboItem1.Text = "Gin n Juice"
        '
        'spliffComboItem1
        '
        Me.spliffComboItem1.Text = "Spliff"
        '
        'pipeComboItem1
        '
        Me.pipeComboItem1.Text = "Pipe"
        '
        'bluntComboItem1
        '
        Me.bluntComboItem1.Text = "Blunt"
        '
        'bongComboItem1
        '
        Me.bongComboItem1.Text = "Bong"
        '
        'krystalComboItem1
        '
        Me.krystalComboItem1.Text = "Krystal"
        '
        'ComboItem40oz1
        '
        Me.ComboItem40oz1.Text = "40oz"
        '
        'large_softdrinkComboItem1
        '
        Me.large_softdrinkComboItem1.Text = "Large Softdrink"
        '
        'burgeraComboItem1
        '
        Me.burgeraComboItem1.Text = "Burger"
        '
        'chicken_bazoomsComboItem1
        '
        Me.chicken_bazoomsComboItem1.Text = "Chicken Bazooms"
        '
        'the_fistComboItem1
        '
        Me.the_fistComboItem1.Text = "The Fist"
        '
        'hennessyComboItem2
        '
        Me.hennessyComboItem2.Text = "Hennessy"
        '
        'gin_n_juiceComboItem2
        '
        Me.gin_n_juiceComboItem2.Text = "Gin n Juice"
        '
        'spliffComboItem2
        '
        Me.spliffComboItem2.Text = "Spliff"
        '
        'pipeComboItem2
        '
        Me.pipeComboItem2.Text = "Pipe"
        '
        'bluntComboItem2
        '
        Me.bluntComboItem2.Text = "Blunt"
        '
        'bongComboItem2
        '
        Me.bongComboItem2.Text = "Bong"
        '
        'krystalComboItem2
        '
        Me.krystalComboItem2.Text = "Krystal"
        '
        'ComboItem40oz2
        '
        Me.ComboItem40oz2.Text = "40oz"
        '
        'large_softdrinkComboItem2
        '
        Me.large_softdrinkComboItem2.Text = "Large Softdrink"
        '
        'burgeraComboItem2
        '
        Me.burgeraComboItem2.Text = "Burger"
        '
        'chicken_bazoomsComboItem2
        '
        Me.chicken_bazoomsComboItem2.Text = "Chicken Bazooms"
        '
        'the_fistComboItem2
        '
        Me.the_fistComboItem2.Text = "The Fist"
        '
        'hennessyComboItem3
        '
        Me.hennessyComboItem3.Text = "Hennessy"
        '
        'gin_n_juiceComboItem3
        '
        Me.gin_n_juiceComboItem3.Text = "Gin n Juice"
        '
        'spliffComboItem3
        '
        Me.spliffComboItem3.Text = "Spliff"
        '
        'pipeComboItem3
        '
        Me.pipeComboItem3.Text = "Pipe"
        '
        'bluntComboItem3
        '
        Me.bluntComboItem3.Text = "Blunt"
        '
        'bongComboItem3
        '
        Me.bongComboItem3.Text = "Bong"
        '
        'krystalComboItem3
        '
        Me.krystalComboItem3.Text = "Krystal"
        '
        'ComboItem40oz3
        '
        Me.ComboItem40oz3.Text = "40oz"
        '
        'large_softdrinkComboItem3
        '
        Me.large_softdrinkComboItem3.Text = "Large Softdrink"
        '
        'burgeraComboItem3
        '
        Me.burgeraComboItem3.Text = "Burger"
        '
        'chicken_bazoomsComboItem3
        '
        Me.chicken_bazoomsComboItem3.Text = "Chicken Bazooms"
        '
        'the_fistComboItem3
        '
        Me.the_fistComboItem3.Text = "The Fist"
        '
        'hennessyComboItem4
        '
        Me.hennessyComboItem4.Text = "Hennessy"
        '
        'gin_n_juiceComboItem4
        '
        Me.gin_n_juiceComboItem4.Text = "Gin n Juice"
        '
        'spliffComboItem4
        '
        Me.spliffComboItem4.Text = "Spliff"
        '
        'pipeComboItem4
        '
        Me.pipeComboItem4.Text = "Pipe"
        '
        'bluntComboItem4
        '
        Me.bluntComboItem4.Text = "Blunt"
        '
        'bongComboItem4
        '
        Me.bongComboItem4.Text = "Bong"
        '
        'krystalComboItem4
        '
        Me.krystalComboItem4.Text = "Krystal"
        '
        'ComboItem40oz4
        '
        Me.ComboItem40oz4.Text = "40oz"
        '
        'large_softdrinkComboItem4
        '
        Me.large_softdrinkComboItem4.Text = "Large Softdrink"
        '
        'burgeraComboItem4
        '
        Me.burgeraComboItem4.Text = "Burger"
        '
        'chicken_bazoomsComboItem4
        '
        Me.chicken_bazoomsComboItem4.Text = "Chicken Bazooms"
        '
        'the_fistComboItem4
        '
        Me.the_fistComboItem4.Text = "The Fist"
        '
        'SaintsRow1
        '
        Me.ClientSize = New System.Drawing.Size(600, 325)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "SaintsRow1"
        Me.Text = "Saints Row"
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
