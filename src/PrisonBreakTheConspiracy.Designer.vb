Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrisonBreakTheConspiracy
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents FishComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents GuppyComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SharkComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents MaxCashEarnedCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DifficultyComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents CashEarnedInput As DevComponents.Editors.IntegerInput
    Friend WithEvents UndergroundFightsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxCashCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CashInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents FightsSharkInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxFightsSharkCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxUndergroundFightsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
End Class
