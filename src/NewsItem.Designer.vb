<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewsItem
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Friend components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewsLogo As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents PostTimeLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents LinkLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents SiteLabel As DevComponents.DotNetBar.LabelX

End Class
