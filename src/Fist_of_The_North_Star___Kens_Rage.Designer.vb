<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fist_of_The_North_Star___Kens_Rage
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MaxDEF As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Private components As System.ComponentModel.IContainer
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxATK As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxSTR As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxSP As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
