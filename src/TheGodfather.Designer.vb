<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TheGodfather
    Inherits DevComponents.DotNetBar.Office2007Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ValueLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxValueCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MoneyInput As DevComponents.Editors.IntegerInput
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem

#Region "Form Control Buttons"
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
#End Region

End Class
