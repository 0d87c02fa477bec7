<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AliceMadnessReturns
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxTeethCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TeethInput As DevComponents.Editors.IntegerInput
End Class
