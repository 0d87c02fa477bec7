<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fear3
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ContractionsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents CampaignInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxCampaignCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SoulSurvivorInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxSoulSurvivorCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxContractionsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents XPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxSoulKingCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SoulKingInput As DevComponents.Editors.IntegerInput
    Friend WithEvents FuckingRunInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxFuckingRunCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
End Class
