<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomProfile
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ConsoleIDTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DeviceIDTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ProfileIDTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GamerTagTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectProfileImagePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProfilePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents AddProfileButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AddProfileButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LoadIDsFromGameSaveButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LoadIDsFromGameSaveButton As DevComponents.DotNetBar.ButtonX
End Class
