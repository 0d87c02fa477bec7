<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AsterixAtTheOlympicGames
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MaxMagnesiaCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MagnesiaInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTotalCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TotalInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend Components As System.ComponentModel.IContainer
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LifePointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxLifePointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxHitsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxHitsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents RomansInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxRomansCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
