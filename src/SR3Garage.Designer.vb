Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SR3Garage
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents BackRimSizeComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents FrontRimSizeComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents BackTierWidthComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ExtractButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents UnderglowColorPickerButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UnderglowColorPickerButton As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ExtractButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents FrontTierWidthComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents DownloadVehiclesButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AddYourOwnVehiclesButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AddButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RemoveButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RemoveButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelMain As DevComponents.DotNetBar.PanelEx
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents VehicleColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents VehicleListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents FrontTierWidthLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents BackTierWidthLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents UnderglowColorLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents UnlockAllPerformancePartsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents DataPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FrontRimSizeLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents BackRimSizeLabel As DevComponents.DotNetBar.LabelX
End Class
