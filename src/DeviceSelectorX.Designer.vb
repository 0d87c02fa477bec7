Option Compare Text
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviceSelectorX
    Inherits DevComponents.DotNetBar.Office2007Form


    Friend WithEvents DrivesListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents OpenDeviceButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DeviceNameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents RefreshPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MainRefreshButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RefreshButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
End Class
