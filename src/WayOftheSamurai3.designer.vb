Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WayoftheSamurai3
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxMaxHealthCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxDayCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents DayInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxHealthCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents HealthInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxHealthInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxPartnerHealthCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxMaxPartnerHealthCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PartnerMaxHealthInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxSamuriaPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SamuriaPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PartnerHealthInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents YeninsafeInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxYeninSafeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxYenCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents YenInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxDefenseCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MaxLevelCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LevelInput As DevComponents.Editors.IntegerInput
    Friend WithEvents DefenseInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents AttackInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxAttackCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxWeightCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxDurabilityCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents DurabilityInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PartnerComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents WeightInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxMaxQualityCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxKillsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents KillsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxQualityCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents QualityInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxQualityInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
End Class
