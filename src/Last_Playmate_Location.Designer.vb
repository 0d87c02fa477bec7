<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Last_Playmate_Location
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
