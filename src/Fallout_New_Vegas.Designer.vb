<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fallout_New_Vegas
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents MaxXP As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxAllButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.Editors.IntegerInput
    Friend WithEvents TextBoxX1 As DevComponents.Editors.IntegerInput
    Friend WithEvents TextBoxX7 As DevComponents.Editors.IntegerInput
    Friend WithEvents TextBoxX3 As DevComponents.Editors.IntegerInput
    Friend WithEvents TextBoxX6 As DevComponents.Editors.IntegerInput
    Friend WithEvents TextBoxX5 As DevComponents.Editors.IntegerInput
    Friend WithEvents TextBoxX4 As DevComponents.Editors.IntegerInput
End Class
