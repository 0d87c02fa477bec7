<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllAchievementUsers
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProfilesAdvTreePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProfilesAdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents ProfileColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents FavoriteColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ColumnHeader1 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents SearchPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SearchLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents SearchButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SearchTypeComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents UsernameComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents GamerscoreComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents UnlockedCountComboItem As DevComponents.Editors.ComboItem
End Class
