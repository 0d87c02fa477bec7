Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpidermanFriendorFoe
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents BlackCatCheckBox As CheckBoxX
    Friend WithEvents PanelEx2 As PanelEx
    Friend WithEvents PanelEx1 As PanelEx
    Friend WithEvents MainPanel As PanelEx
    Friend WithEvents IronFistCheckBox As CheckBoxX
    Friend WithEvents LizardCheckBox As CheckBoxX
    Friend WithEvents GreenGoblinCheckBox As CheckBoxX
    Friend WithEvents BladeCheckBox As CheckBoxX
    Friend WithEvents DocOckCheckBox As CheckBoxX
    Friend WithEvents PanelEx4 As PanelEx
    Friend WithEvents LabelX3 As LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX2 As LabelX
    Friend WithEvents NewGoblinCheckBox As CheckBoxX
    Friend WithEvents UpgradePointsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX1 As LabelX
    Friend WithEvents MaxUpgradePointsCheckBox As CheckBoxX
    Friend WithEvents LabelItem2 As LabelItem
    Friend WithEvents LabelItem1 As LabelItem
    Friend WithEvents Bar1 As Bar
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents OpenFileButton As ButtonItem
    Friend WithEvents CloseFileButton As ButtonItem
    Friend WithEvents SaveFileButton As ButtonItem
    Friend WithEvents ScorpionCheckBox As CheckBoxX
    Friend WithEvents SilverSableCheckBox As CheckBoxX
    Friend WithEvents SandmanCheckBox As CheckBoxX
    Friend WithEvents ProwlerCheckBox As CheckBoxX
    Friend WithEvents RhinoCheckBox As CheckBoxX
    Friend WithEvents EnemiesRewardsCheckBox As CheckBoxX
    Friend WithEvents LocationsRewardsCheckBox As CheckBoxX
    Friend WithEvents CharactersRewardsCheckBox As CheckBoxX
    Friend WithEvents SpiderManCheckBox As CheckBoxX
    Friend WithEvents VenomCheckBox As CheckBoxX
    Friend WithEvents CheckBoxX1 As CheckBoxX
    Friend WithEvents CheckBoxX2 As CheckBoxX
    Friend WithEvents CheckBoxX3 As CheckBoxX
    Friend WithEvents CheckBoxX4 As CheckBoxX
    Friend WithEvents CheckBoxX5 As CheckBoxX
    Friend WithEvents CheckBoxX6 As CheckBoxX
    Friend WithEvents CheckBoxX7 As CheckBoxX
    Friend WithEvents CheckBoxX8 As CheckBoxX
    Friend WithEvents CheckBoxX9 As CheckBoxX
    Friend WithEvents CheckBoxX10 As CheckBoxX
End Class
