<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DoritosCrashCourse
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LearningtheRopesInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SafetyFirstInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents JungleGymHijinxCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LearningtheRopesCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents NothingButAirCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents IntheReboundCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents IntheReboundInput As DevComponents.Editors.IntegerInput
    Friend WithEvents JungleGymHijinxInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SafetyFirstCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents NothingButAirInput As DevComponents.Editors.IntegerInput
    Friend WithEvents JapanPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents EuropeTab As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents USAPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents JapanTab As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents EuropePanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents UnlockJapanCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents USATab As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents UnlockEuropeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SlipSlideRideCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SwinginintheRainInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ShakyFootingInput As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DomouArigatouCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ReboundingAgainCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents MuzukashiiWheelCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PeakPerformanceCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ElevationCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ConveyanceCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SwinginintheRainCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ShakyFootingCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GetCarterCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SlipSlideRideInput As DevComponents.Editors.IntegerInput
    Friend WithEvents GetCarterInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ElevationInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ConveyanceInput As DevComponents.Editors.IntegerInput
    Friend WithEvents DomouArigatouInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ReboundingAgainInput As DevComponents.Editors.IntegerInput
    Friend WithEvents MuzukashiiWheelInput As DevComponents.Editors.IntegerInput
    Friend WithEvents PeakPerformanceInput As DevComponents.Editors.IntegerInput
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX

End Class
