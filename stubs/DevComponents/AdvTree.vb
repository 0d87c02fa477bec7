' Stand-in for DevComponents DotNetBar, a commercial control suite that no registry serves:
' each type sits on the nearest Windows Forms control, with only the members the program calls.
Namespace DevComponents.AdvTree

    Public Class AdvTree
        Inherits TreeView
    End Class

    Public Class Node
        Inherits TreeNode

        Public Property ImageAlignment As ContentAlignment
    End Class

    Public Class Cell
        Inherits Component
    End Class

    Public Class ColumnHeader
        Inherits System.Windows.Forms.ColumnHeader
    End Class

    Public Class NodeConnector
        Inherits Component
    End Class

    Public Class AdvTreeNodeEventArgs
        Inherits EventArgs
    End Class

End Namespace
