Option Compare Text
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DoritosDashofDestruction
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents MaxTruckTotalCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxTRexTotalCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxTRexLevel2CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TRexLevel2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TRexLevel3Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTRexLevel3CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxTruckLevel3CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TruckLevel3Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TRexLevel3Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TruckLevel2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TRexLevel2Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents TruckLevel2Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTruckLevel2CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TruckLevel3Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents TruckLevel1Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTruckLevel1CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents TruckLevel1Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TRexTotalLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents TRexTotalInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TruckTotalLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents TruckTotalInput As DevComponents.Editors.IntegerInput
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxTRexLevel1CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TRexLevel1Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents TRexLevel1Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TRexLevel5Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TruckLevel4Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents TRexLevel5Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTRexLevel5CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxTruckLevel4CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxTRexLevel4CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TRexLevel4Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TruckLevel4Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TRexLevel4Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents TruckLevel6Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TRexLevel6Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents TruckLevel6Label As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxTruckLevel6CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxTRexLevel6CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxTruckLevel5CheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TruckLevel5Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TRexLevel6Input As DevComponents.Editors.IntegerInput
    Friend WithEvents TruckLevel5Label As DevComponents.DotNetBar.LabelX
End Class
