<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameAdder
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents PanelEx As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GameInfoColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents RatingColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ListViewGL As System.Windows.Forms.ListView
    Friend WithEvents TempPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SearchTypeComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SearchLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ProgressBar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents GameAdvTreePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainGameAdvTreePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OptionsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GameAdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ClearCheckedButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ClearCheckedButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SearchPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AddToProfileButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RefreshButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RefreshButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddToProfileButtonPanel As DevComponents.DotNetBar.PanelEx
End Class
