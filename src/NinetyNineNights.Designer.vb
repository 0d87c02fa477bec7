<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NinetyNineNights
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxOrbsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OrbsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem

End Class
