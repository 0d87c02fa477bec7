<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DarkSouls
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents ValueLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ValueInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SetAllToCurrentValueButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxValueCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxAllButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RestBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ResetAllBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents StatsListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
End Class
