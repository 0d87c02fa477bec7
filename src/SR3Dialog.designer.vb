Imports System.Windows.Forms

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SR3Dialog
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents MainPanel As PanelEx
    Friend WithEvents HeaderLabel As LabelX
    Friend WithEvents VehiclesAddedTextBox As TextBoxX
    Friend WithEvents OKPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OKButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents YesNoPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NoPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NoButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents YesPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents YesButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
End Class
