<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EDGE
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents IPBind As DevComponents.Editors.IPAddressInput
    Friend WithEvents WithStringFinder As DevComponents.DotNetBar.Controls.MarqueeLabel
End Class
