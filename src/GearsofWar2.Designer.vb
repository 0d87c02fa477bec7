<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GearsofWar2
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents CharactersListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents CheckpointComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents MaxTopCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BottomInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ProgressBar As DevComponents.DotNetBar.ProgressBarItem
    Friend WithEvents CharactersColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents BottomGunComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents RightGunComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LeftInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TopGunComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LeftGunComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TopInput As DevComponents.Editors.IntegerInput
    Friend WithEvents CharacterPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents XLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ModelLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ModelComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LocationZInput As DevComponents.Editors.DoubleInput
    Friend WithEvents MaxRightCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TopCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LeftCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RightInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MaxLeftCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MaxBottomCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BottomCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents YLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents LocationYInput As DevComponents.Editors.DoubleInput
    Friend WithEvents LocationXInput As DevComponents.Editors.DoubleInput
    Friend WithEvents RightCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GunPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ZLabel As DevComponents.DotNetBar.LabelX
End Class
