Option Compare Text
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EAChecksumFixer
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
End Class
