<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GTAIV
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Cell12 As DevComponents.AdvTree.Cell
    Friend WithEvents UnarmedSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents Cell11 As DevComponents.AdvTree.Cell
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MeleeSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents WeaponsComboBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents Cell8 As DevComponents.AdvTree.Cell
    Friend WithEvents Cell7 As DevComponents.AdvTree.Cell
    Friend WithEvents RifleSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents SniperSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents Cell10 As DevComponents.AdvTree.Cell
    Friend WithEvents f As DevComponents.DotNetBar.SliderItem
    Friend WithEvents ThrownSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents Cell9 As DevComponents.AdvTree.Cell
    Friend WithEvents HeavySliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents ItemColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ValueColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents MoneyNode As DevComponents.AdvTree.Node
    Friend WithEvents UnarmedNode As DevComponents.AdvTree.Node
    Friend WithEvents MeleeNode As DevComponents.AdvTree.Node
    Friend WithEvents HealthNode As DevComponents.AdvTree.Node
    Friend WithEvents ArmorNode As DevComponents.AdvTree.Node
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents HandgunNode As DevComponents.AdvTree.Node
    Friend WithEvents ArmorSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents Cell4 As DevComponents.AdvTree.Cell
    Friend WithEvents MoneySliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents HealthSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents HandgunSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents Cell6 As DevComponents.AdvTree.Cell
    Friend WithEvents SMGSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents Cell5 As DevComponents.AdvTree.Cell
    Friend WithEvents ShotgunSliderItem As DevComponents.DotNetBar.SliderItem
    Friend WithEvents RifleNode As DevComponents.AdvTree.Node
    Friend WithEvents SniperNode As DevComponents.AdvTree.Node
    Friend WithEvents ShotgunNode As DevComponents.AdvTree.Node
    Friend WithEvents SMGNode As DevComponents.AdvTree.Node
    Friend WithEvents HeavyNode As DevComponents.AdvTree.Node
    Friend WithEvents Cell2 As DevComponents.AdvTree.Cell
    Friend WithEvents Cell3 As DevComponents.AdvTree.Cell
    Friend WithEvents ThrownNode As DevComponents.AdvTree.Node
    Friend WithEvents Cell1 As DevComponents.AdvTree.Cell
End Class
