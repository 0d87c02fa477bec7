Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProfileManager
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Friend components As System.ComponentModel.IContainer

    Friend WithEvents ProfilesAdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProfilesAdvTreePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProfileColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents FavoriteColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents Options As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RemoveButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RemoveAllButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InfoButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents InfoButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddCustomProfilePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AddCustomProfileButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
End Class
