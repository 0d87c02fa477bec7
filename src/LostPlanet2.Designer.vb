<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LostPlanet2
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxFightJunkiesCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RoundersInput As DevComponents.Editors.IntegerInput
    Friend WithEvents FightJunkiesInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxRoundersCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxFemmesFatalesCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxSnowPirateElitesCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SnowPirateElitesInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents FemmesFatalesInput As DevComponents.Editors.IntegerInput
    Friend WithEvents NevecBlackOpsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxNevecBlackOpsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
