Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PacmanCE
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Extra3Input As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Save As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Open As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Challange2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents Extra1Input As DevComponents.Editors.IntegerInput
    Friend WithEvents Extra2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ChampionshipInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Challange1Input As DevComponents.Editors.IntegerInput
End Class
