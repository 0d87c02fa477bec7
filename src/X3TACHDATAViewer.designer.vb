Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X3TACHDATAViewer
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents OptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend components As System.ComponentModel.IContainer
    Friend ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SaveImageButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents IDColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents InfoListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StateColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents InfoLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents HeaderPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TimeStampColumnHeader As System.Windows.Forms.ColumnHeader
End Class
