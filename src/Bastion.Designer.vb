<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bastion
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MoneyInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxMoneyCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxLevelCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LevelInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AllMapsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents XPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents AllWeaponsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents AllUpgradesCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
