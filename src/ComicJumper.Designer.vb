<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComicJumper
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TimeSpentinBaseInput As DevComponents.Editors.IntegerInput
    Friend WithEvents JumpsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents CinemasSkippedInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TimesGrabbedInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PunchesThrownInput As DevComponents.Editors.IntegerInput
    Friend WithEvents CurrentMoneyInput As DevComponents.Editors.IntegerInput
    Friend WithEvents BradBotsKilledInput As DevComponents.Editors.IntegerInput
    Friend WithEvents EnemiesKilledInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TimesCalledForHelpInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TimeSpentViewingBonusesInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TimeSpentSlidingInput As DevComponents.Editors.IntegerInput
    Friend WithEvents InteractiveCinemaFailsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents InteractiveCinemaSuccessesInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PunchsThrownatStarInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MoneyEarnedInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ShotsFiredInput As DevComponents.Editors.IntegerInput
    Friend WithEvents DeathsInput As DevComponents.Editors.IntegerInput
    Friend WithEvents TotalTimeSpentPlayingInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
End Class
