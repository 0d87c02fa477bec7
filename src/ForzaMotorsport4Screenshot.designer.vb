<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ForzaMotorsport4Screenshot
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents HeightInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents WidthInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ImagesComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SaveImageButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ScreenShotImage As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
End Class
