Option Compare Text
Namespace Global.PackageX.Profile

    ''' <summary>
    ''' Declares the profile files (GPD) and their entries.
    ''' </summary>
    Public Class GPD
    End Class

    Public Class GameGPD
    End Class

    Public Class DashGPD
    End Class

    Public Class XDBFEntry
    End Class

End Namespace
