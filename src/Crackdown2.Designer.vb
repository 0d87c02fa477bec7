<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Crackdown2
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents SaveName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AgentUnlockAll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CampaignUnlockAll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OpenAgentSaveButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenCampaignSaveButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenCampaignButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenAgentButton As DevComponents.DotNetBar.ButtonItem
End Class
