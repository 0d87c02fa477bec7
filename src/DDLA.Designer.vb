<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DDLA
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend F1 As String
    Public FileFromUSB As Boolean
    Friend OriginalValue As Long
    Friend OriginalValue2 As Integer
    Friend IsGamerscore As Boolean
    Friend DataPath As String
    Friend DoPackageReload As Boolean
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents ValueInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SetAllToCurrentValueButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxValueCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ResetAllBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxAllButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpacityBar As DevComponents.DotNetBar.Bar
    Friend WithEvents SliderItem1 As DevComponents.DotNetBar.SliderItem
    Friend WithEvents TransparencyMode As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents SliderItem2 As DevComponents.DotNetBar.SliderItem
    Friend WithEvents OpacityButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Opacity As DevComponents.DotNetBar.LabelX
End Class
