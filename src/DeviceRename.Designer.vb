<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviceRename
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents RenameButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RenameTextBox As DevComponents.DotNetBar.Controls.TextBoxX
End Class
