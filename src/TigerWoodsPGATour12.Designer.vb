<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TigerWoodsPGATour12
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTempoCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxSwingSpeedCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SwingSpeedInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TempoInput As DevComponents.Editors.IntegerInput
    Friend WithEvents FeelInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxFeelCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend PS1 As String
    Friend PS2 As String
    Friend PS3 As String
    Friend PS4 As String
    Friend PS5 As String
    Friend PS6 As String
    Friend PS7 As String
    Friend PS8 As String
    Friend PS9 As String
    Friend thePackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFileStream As IO.Stream
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend PS10 As String
    Friend PS11 As String
    Friend PS12 As String
    Friend PS13 As String
    Friend PS14 As String
    Friend PS15 As String
    Friend WithEvents PuttingSwingPlaneInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxPuttingSwingPlaneCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxGreenReadingCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxChokeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChokeInput As DevComponents.Editors.IntegerInput
    Friend WithEvents GreenReadingInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents XPInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxSwingPlaneCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxBalanceCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BalanceInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SwingPlaneInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PowerBoostInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxPowerBoostCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TouchInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTouchCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxFadeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxDrawCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents DrawInput As DevComponents.Editors.IntegerInput
    Friend WithEvents FadeInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
End Class
