Imports DevComponents.AdvTree
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewProfileModders
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents YarisNode As DevComponents.AdvTree.Node
    Friend WithEvents AstropopNode As DevComponents.AdvTree.Node
    Friend WithEvents SwarmNode As DevComponents.AdvTree.Node
    Friend WithEvents FiveTHGraderNode As DevComponents.AdvTree.Node
    Friend WithEvents BoomBoomRocketNode As DevComponents.AdvTree.Node
    Friend WithEvents AlienHominidHDNode As DevComponents.AdvTree.Node
    Friend WithEvents DarkVoidNode As DevComponents.AdvTree.Node
    Friend WithEvents HaloReachNode As DevComponents.AdvTree.Node
    Friend WithEvents HaloODSTNode As DevComponents.AdvTree.Node
    Friend WithEvents Halo3Node As DevComponents.AdvTree.Node
    Friend WithEvents MarbleBlastUltraNode As DevComponents.AdvTree.Node
    Friend WithEvents GearsofWarNode As DevComponents.AdvTree.Node
    Friend WithEvents SaintsRowTheThirdStatsNode As DevComponents.AdvTree.Node
    Friend WithEvents HexicHDNode As DevComponents.AdvTree.Node
    Friend WithEvents TrialsEvolutionNode As DevComponents.AdvTree.Node
    Friend WithEvents ArmyofTwoNode As DevComponents.AdvTree.Node
    Friend WithEvents ArmyofTWOTFDNode As DevComponents.AdvTree.Node
    Friend WithEvents NPluseNode As DevComponents.AdvTree.Node
    Friend WithEvents IlomiloNode As DevComponents.AdvTree.Node
    Friend WithEvents FractureNode As DevComponents.AdvTree.Node
    Friend WithEvents PlantsVSZombiesNode As DevComponents.AdvTree.Node
    Friend WithEvents CallofDuty2Node As DevComponents.AdvTree.Node
    Friend WithEvents SplosionManNode As DevComponents.AdvTree.Node
    Friend WithEvents SouthParkNode As DevComponents.AdvTree.Node
    Friend WithEvents CallofDutyWorldatWarNode As DevComponents.AdvTree.Node
    Friend WithEvents CallofDutyBlackOpsNode As DevComponents.AdvTree.Node
    Friend WithEvents CallofDuty4ModernWarfareNode As DevComponents.AdvTree.Node
    Friend WithEvents CastleCrashersNode As DevComponents.AdvTree.Node
    Friend WithEvents DoritosCrashCourseNode As DevComponents.AdvTree.Node
    Friend WithEvents CrownModderNode As DevComponents.AdvTree.Node
    Friend WithEvents ComicJumperNode As DevComponents.AdvTree.Node
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents GameSaveTools As DevComponents.AdvTree.AdvTree
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents AvatarColorChangerNode As DevComponents.AdvTree.Node
    Friend WithEvents BulletstormEchoModeNode As DevComponents.AdvTree.Node
    Friend WithEvents BreachNode As DevComponents.AdvTree.Node
    Friend WithEvents BlacklightTangoDownNode As DevComponents.AdvTree.Node
    Friend WithEvents DoritosDashofDestructionNode As DevComponents.AdvTree.Node
    Friend WithEvents OpenFileinSelectedEditorButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents GameSaveToolsPanel2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OptionsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CancelPEButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OpenFileinSelectedEditorButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CancelPEButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RedFactionGuerrillaNode As DevComponents.AdvTree.Node
    Friend WithEvents RainbowSixVegas2Node As DevComponents.AdvTree.Node
    Friend WithEvents RainbowSixVegasNode As DevComponents.AdvTree.Node
    Friend WithEvents RedFactionArmageddonNode As DevComponents.AdvTree.Node
    Friend WithEvents GameSaveToolsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UNORUSHNode As DevComponents.AdvTree.Node
    Friend WithEvents UNONode As DevComponents.AdvTree.Node
End Class
