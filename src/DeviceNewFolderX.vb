Public Class DeviceNewFolderX
    Friend hostnode As DevComponents.AdvTree.Node
    Friend parent As Xbox360ToolsInfinity
    ''' <summary>
    ''' If nothing assigns it, it reads False, the default for a Boolean field.
    ''' </summary>
    Friend added As Boolean
End Class
