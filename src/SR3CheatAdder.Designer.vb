Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SR3CheatAdder
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents AddAllButton As DevComponents.DotNetBar.ButtonX
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents AddButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CheatListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AddButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CheatColumnHeader As System.Windows.Forms.ColumnHeader
End Class
