Namespace Global.xGPD
    ''' <summary>
    ''' Declares no members, so it holds only what Object gives.
    ''' </summary>
    Public Class XDBF
    End Class
End Namespace

Namespace Global.xGPD.IO
    Public Class xIO
    End Class
End Namespace
