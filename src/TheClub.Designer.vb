Imports DevComponents.DotNetBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TheClub
    Inherits DevComponents.DotNetBar.Office2007Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents HeadshotsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxDeathsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DeathsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxLongRangeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents OneShotInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxHeadshotsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LongRangeInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PackageExplorerButton As ButtonItem
    Friend WithEvents MaxOneShotCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxKillsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents KillsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
#Region "Form Control Buttons"
#End Region

    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxTotalScoreCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ShotFiredInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxComboCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxShotFiredCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TotalScoreInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxShotsHitCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ShotsHitInput As DevComponents.Editors.IntegerInput
End Class
