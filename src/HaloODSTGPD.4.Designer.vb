Partial Class HaloODSTGPD
    Inherits DevComponents.DotNetBar.Office2007Form

End Class
