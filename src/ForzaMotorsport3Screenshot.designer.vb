<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ForzaMotorsport3Screenshot
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents ScreenShotImage As System.Windows.Forms.PictureBox
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle

    Friend WithEvents ImagesColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveImageButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ImagesListBox As DevComponents.AdvTree.AdvTree
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
End Class
