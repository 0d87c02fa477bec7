<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Left4Dead
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
End Class
