<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Castle_Crashers
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CharacterSpecificPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CharacterSpecificLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents numericUpDown10 As DevComponents.Editors.IntegerInput
    Friend WithEvents numericUpDown9 As DevComponents.Editors.IntegerInput
    Friend WithEvents numericUpDown3 As DevComponents.Editors.IntegerInput
    Friend WithEvents numericUpDown2 As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SaveFixFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CheckBoxX13 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SaveContinueEditingButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProfileSpecificPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents numericUpDown4 As DevComponents.Editors.IntegerInput
    Friend WithEvents checkBox2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox9 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents checkBox5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents checkBox8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX12 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents numericUpDown1 As DevComponents.Editors.IntegerInput
    Friend WithEvents numericUpDown6 As DevComponents.Editors.IntegerInput
    Friend WithEvents numericUpDown5 As DevComponents.Editors.IntegerInput
    Friend WithEvents numericUpDown8 As DevComponents.Editors.IntegerInput
    Friend WithEvents numericUpDown7 As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaxAllCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
End Class
