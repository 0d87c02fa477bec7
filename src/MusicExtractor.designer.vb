Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MusicExtractor
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ExtractButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ExtractButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GenreLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents AlbumLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ArtistLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents SongLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
