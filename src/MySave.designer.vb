Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MySave
    Inherits System.Windows.Forms.UserControl

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchResultsMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MySaveListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents RecentSavesTitleColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecentSavesGameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents LikesColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents DownloadsColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LoadingPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LoadingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
End Class
