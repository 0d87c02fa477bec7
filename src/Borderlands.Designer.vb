<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Borderlands
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents SetAllToCurrentValueButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxAllButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents StatsListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend Components As System.ComponentModel.IContainer
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ResetAllBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RestBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ValueLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ValueInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxValueCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
