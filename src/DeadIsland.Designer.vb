<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeadIsland
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents ResetAllBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxAllButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SetAllToCurrentValueButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ProgressBar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents StatsListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ValueLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents EditPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MaxValueCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ValueInput As DevComponents.Editors.IntegerInput
    Friend WithEvents RestBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MaxButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OptionsButton As DevComponents.DotNetBar.ButtonItem
End Class
