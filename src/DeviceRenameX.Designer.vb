<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviceRenameX
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Friend components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RenameButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RenameButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents NewNameTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
End Class
