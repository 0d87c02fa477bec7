' Stand-in for DevComponents DotNetBar, a commercial control suite that no registry serves:
' each type sits on the nearest Windows Forms control or item, with only the members the program calls.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A plain Windows Forms Form here; DotNetBar's Office2007Form paints its own Office-style
    ''' caption and border.
    ''' </summary>
    Public Class Office2007Form
        Inherits Form
    End Class

    Public Class PanelEx
        Inherits Panel
    End Class

    Public Class ExpandablePanel
        Inherits Panel
    End Class

    Public Class LabelX
        Inherits Label
    End Class

    Public Class ButtonX
        Inherits Button
    End Class

    Public Class ColorPickerButton
        Inherits Button
    End Class

    Public Class Bar
        Inherits ToolStrip

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    Public Class ContextMenuBar
        Inherits ToolStrip

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' A ToolStripButton here, so it sits on ToolStrips; in DotNetBar, ButtonItem is a BaseItem,
    ''' not a Windows Forms ToolStrip item.
    ''' </summary>
    Public Class ButtonItem
        Inherits ToolStripButton
    End Class

    Public Class LabelItem
        Inherits ToolStripLabel
    End Class

    Public Class CheckBoxItem
        Inherits ToolStripButton
    End Class

    Public Class SliderItem
        Inherits ToolStripButton
    End Class

    Public Class ControlContainerItem
        Inherits ToolStripButton
    End Class

    Public Class ProgressBarItem
        Inherits ToolStripProgressBar
    End Class

    Public Class ComboBoxItem
        Inherits ToolStripComboBox
    End Class

    Public Class BubbleBar
        Inherits Panel
    End Class

    Public Class BubbleBarTab
        Inherits ToolStripButton
    End Class

    Public Class BubbleButton
        Inherits ToolStripButton
    End Class

    Public Class SuperTabControl
        Inherits TabControl
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
    End Class

    Public Class SuperTabItem
        Inherits ToolStripButton
    End Class

    Public Class TabControl
        Inherits System.Windows.Forms.TabControl
    End Class

    Public Class TabControlPanel
        Inherits Panel
    End Class

    Public Class TabItem
        Inherits ToolStripButton
    End Class

    Public Class SuperTooltip
        Inherits ToolTip
    End Class

    Public Class BalloonTip
        Inherits ToolTip
    End Class

    Public Class StyleManager
        Inherits Component
    End Class

    Public Class ElementStyle
        Inherits Component
    End Class

End Namespace
