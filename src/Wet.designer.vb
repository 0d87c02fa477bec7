Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wet
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents UltraHardComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents GoldenGunsComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents HardComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DifficultyComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents NormalComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents EasyComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MaxSkillPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SkillPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SkillPointsLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DartBowAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DartBowAmmoMaxCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MachineGunAmmoMaxCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ShotgunAmmoMaxCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ShotgunAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MachineGunAmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
End Class
