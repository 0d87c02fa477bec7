<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TigerWoodsPGATour11
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend PlayerStatsFile As String
    Friend thePackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFromPackage As String
    Friend PlayerStatsFilePath As String
    Friend PlayerStatsFileStream As IO.Stream
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxXPCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents XPInput As DevComponents.Editors.IntegerInput
End Class
