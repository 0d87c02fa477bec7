<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssassinsCreedBrotherhood
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents FlorinsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxSkillPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
