<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Left4Dead2
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents left4dead2_cfg_pricfgComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents left4dead2_cfg_sscfgComboItem As DevComponents.Editors.ComboItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ConfigLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ConfigTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents CharacterCountLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ConfigComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
End Class
