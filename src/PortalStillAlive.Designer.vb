Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PortalStillAlive
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents SaveBindsTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents BindsTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents SaveBindsSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SaveBindsSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindsSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents MainSuperTabControl As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents BindsSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
End Class
