Option Compare Text

Namespace Home
Partial Class FilmEdit
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents CloseFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents textBox15 As System.Windows.Forms.TextBox
    Friend WithEvents comboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend label8 As System.Windows.Forms.Label
    Friend textBox3 As System.Windows.Forms.TextBox
    Friend textBox9 As System.Windows.Forms.TextBox
    Friend textBox2 As System.Windows.Forms.TextBox
    Friend label9 As System.Windows.Forms.Label
    Friend textBox4 As System.Windows.Forms.TextBox
    Friend textBox5 As System.Windows.Forms.TextBox
    Friend label12 As System.Windows.Forms.Label
    Friend label15 As System.Windows.Forms.Label
    Friend label16 As System.Windows.Forms.Label
    Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox7 As System.Windows.Forms.ComboBox
    Friend pictureBox1 As System.Windows.Forms.PictureBox
    Friend textBox6 As System.Windows.Forms.TextBox
    Friend textBox7 As System.Windows.Forms.TextBox
    Friend textBox8 As System.Windows.Forms.TextBox
    Friend label17 As System.Windows.Forms.Label
    Friend label18 As System.Windows.Forms.Label
    Friend label19 As System.Windows.Forms.Label
    Friend textBox10 As System.Windows.Forms.TextBox
    Friend label20 As System.Windows.Forms.Label
    Friend textBox11 As System.Windows.Forms.TextBox
    Friend textBox12 As System.Windows.Forms.TextBox
    Friend textBox13 As System.Windows.Forms.TextBox
    Friend textBox14 As System.Windows.Forms.TextBox
End Class
End Namespace
