' Stand-in for DevComponents DotNetBar, a commercial control suite that no registry serves:
' each type sits on the nearest Windows Forms control, with only the members the program calls.
Namespace DevComponents.AdvTree

    Public Class AdvTree
        Inherits TreeView

        Public Event AfterNodeSelect As EventHandler(Of AdvTreeNodeEventArgs)

        Protected Overrides Sub OnAfterSelect(ByVal e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            RaiseEvent AfterNodeSelect(Me, New AdvTreeNodeEventArgs With {.Node = CType(e.Node, Node)})
        End Sub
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

        Public Property Node As Node
    End Class

End Namespace
