<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrownModder
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Milestonetxt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Yeartxt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Stage3 As DevComponents.Editors.ComboItem
    Friend WithEvents YearReflectionImage As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Stage2 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Milestonebox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents num2 As DevComponents.Editors.ComboItem
    Friend WithEvents num1 As DevComponents.Editors.ComboItem
    Friend WithEvents num0 As DevComponents.Editors.ComboItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Yearsbox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ControlContainerItem2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents num10 As DevComponents.Editors.ComboItem
    Friend WithEvents num9 As DevComponents.Editors.ComboItem
    Friend WithEvents Stage1 As DevComponents.Editors.ComboItem
    Friend WithEvents NoCircles As DevComponents.Editors.ComboItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents num5 As DevComponents.Editors.ComboItem
    Friend WithEvents num4 As DevComponents.Editors.ComboItem
    Friend WithEvents num3 As DevComponents.Editors.ComboItem
    Friend WithEvents num8 As DevComponents.Editors.ComboItem
    Friend WithEvents num7 As DevComponents.Editors.ComboItem
    Friend WithEvents num6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
End Class
