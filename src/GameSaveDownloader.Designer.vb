<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameSaveDownloader
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents PanelEx As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MostDownloadedButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MostDownloadedButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SearchTypeUploaderCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SearchTypePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MySavesButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MySavesButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MostLikedButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MostLikedButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchTypeLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents MyFavoritesButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MyFavoritesButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchTypeTitleCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SearchTypeGameCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LoadingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LoadingPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RefreshButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RefreshButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UploadASaveButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OptionsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UploadASaveButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RecentSavesMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainPagePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RecentSavesLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents RecentSavesLabelPanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GameSaveDownloaderTabControl As DevComponents.DotNetBar.TabControl
    Friend WithEvents SearchButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents BadWordsTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MainTabItem As DevComponents.DotNetBar.TabItem
    Friend WithEvents SearchButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RecentSavesListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RecentSavesTitleColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecentSavesUploaderColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecentSavesGameColumnHeader As System.Windows.Forms.ColumnHeader
End Class
