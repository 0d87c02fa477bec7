Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WheretheWildThingsAre
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents EasyComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents NormalComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DifficultyComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents HardComboItem As DevComponents.Editors.ComboItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents StarsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxStarsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
