Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SR3VehicleDownloader
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents VehicleListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents DownloadButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AddSelectedVehiclesButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents VehicleColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents AuthorColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents AddButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AddButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SearchTypeComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents VehicleComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents AuthorComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents RefreshButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RefreshButton As DevComponents.DotNetBar.ButtonX
End Class
