<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bladestorm
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxSPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents DeniarInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxDeniarCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
