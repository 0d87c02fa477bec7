Public Class DeviceRenameX
    Friend RenameNode As DevComponents.AdvTree.Node
    Friend parent As Xbox360ToolsInfinity
    ''' <summary>
    ''' It reads False until some code sets it, because a Boolean field defaults to False.
    ''' </summary>
    Friend renamed As Boolean
End Class
