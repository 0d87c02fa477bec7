Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _50_Cent_BotS
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MaxPointsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PointsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AmmoMaxCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxClipCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AmmoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ClipInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GunsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GunsListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents GunsColumnHeader As System.Windows.Forms.ColumnHeader
End Class
