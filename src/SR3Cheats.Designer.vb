Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SR3Cheats
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents AddButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents RemoveButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheatListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents RemoveButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheatColumnHeader As System.Windows.Forms.ColumnHeader
End Class
