<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NeverDead
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxShopXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CareerXPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ValueLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ShopXPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxCareerXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
End Class
