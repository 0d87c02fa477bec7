<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Favorites
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents FavoritesListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents UploaderColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents GameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents LikesColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents DownloadsColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents Options As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RemoveButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RemoveAllButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents LoadingPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LoadingPictureBox As System.Windows.Forms.PictureBox
End Class
