<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alien_Vs_Predator
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MarineMissionColonyInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MarineMissionRefineryInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MarineMissionPyramidInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PredatorMissionRuinsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PredatorMissionJungleInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MarineMissionJungleInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MarineMissionRuinsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MarineMissionResearchInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AlienMissionsRuinsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents StatsTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AlienMissionsResearchInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PredatorMissionRefineryInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PredatorMissionPyramidInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PredatorMissionResearchInput As DevComponents.Editors.IntegerInput
    Friend WithEvents AlienMissionsColonyInput As DevComponents.Editors.IntegerInput
    Friend WithEvents AlienMissionsRefineryInput As DevComponents.Editors.IntegerInput
    Friend WithEvents AlienMissionsJungleInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
End Class
