<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GamerTagViewer
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents SearchPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SearchButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SearchButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GameTagPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents WebBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents AvatarPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AvatarPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AvatarPic2Panel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AvatarPic1Panel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AvatarPic2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AvatarPic1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Save1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Save2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Save3 As DevComponents.DotNetBar.ButtonItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'GamerTagViewer
        '
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Name = "GamerTagViewer"
        Me.Text = "Gamer Tag Viewer"
        Me.ResumeLayout(False)

    End Sub
End Class
