<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KaneAndLynch2
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents RankRewardInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxRankRewardCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RankLootInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxRankLootCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CriminalRankInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MaxCriminalRankCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxRankKillsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ArcadeKillsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxArcadeKillsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxArcadeRewardCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RankKillsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ArcadeRewardInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ArcadeLootInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxArcadeLootCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
End Class
