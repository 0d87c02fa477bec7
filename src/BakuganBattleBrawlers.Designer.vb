<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BakuganBattleBrawlers
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MaxSkillPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SkillPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxRankPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RankPointsInput As DevComponents.Editors.IntegerInput
End Class
