<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviceNewFolderX
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Friend components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents FolderNameTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AddFolderButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AddFolderButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
End Class
