' Stand-in for DevComponents DotNetBar, a commercial control suite that no registry serves:
' each type sits on the nearest Windows Forms control, with only the members the program calls.
Namespace DevComponents.DotNetBar.Controls

    Public Class CheckBoxX
        Inherits CheckBox
    End Class

    Public Class TextBoxX
        Inherits TextBox
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
    End Class

    Public Class ListViewEx
        Inherits ListView
    End Class

    Public Class Slider
        Inherits TrackBar
    End Class

    Public Class ReflectionImage
        Inherits PictureBox
    End Class

    Public Class ReflectionLabel
        Inherits Label
    End Class

    Public Class MarqueeLabel
        Inherits Label
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
    End Class

    Public Class CircularProgress
        Inherits ProgressBar
    End Class

    Public Class GroupPanel
        Inherits GroupBox
    End Class

End Namespace
