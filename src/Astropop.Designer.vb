<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Astropop
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PointsInput As DevComponents.Editors.IntegerInput
End Class
