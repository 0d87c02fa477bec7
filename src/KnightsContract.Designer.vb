<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnightsContract
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents SquireComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents HexenKnightComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents KnightComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents HeinrichInfiniteHPFuryCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents UnlockAllCollectablesCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PageComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents WitchslayerComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SoulsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxCurrentMissionScoreCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents DifficultyComboBoxEx As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GretchenInfiniteHPFuryCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxSoulsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
End Class
