Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShadowComplex
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents HardcoreComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents NormalComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents CasualComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents HealthInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DifficultyComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents InsaneComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxHealthCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents KillsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxLevelCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LevelInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxKillsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
End Class
