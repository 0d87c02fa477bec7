<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestDriveUnlimited2
    Inherits DevComponents.DotNetBar.Office2007Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CasinoChipsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents HawaiiZone4Input As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxHawaiiZone4CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxHawaiiZone3CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxCasinoChipsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents HawaiiZone3Input As DevComponents.Editors.IntegerInput
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxIbizaZone1CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxSocialPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SocialPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents IbizaZone1Input As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents MoneyInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxMoneyCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxHawaiiZone2CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents HawaiiZone2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents IbizaZone2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents HawaiiZone1Input As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxHawaiiZone1CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CollectionsPointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxCollectionsPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxIbizaZone2CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxCompetitionPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CompetitionPointsInput As DevComponents.Editors.IntegerInput
End Class
