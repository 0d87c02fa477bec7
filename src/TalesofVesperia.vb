Public Class TalesofVesperia

    ''' <summary>
    ''' Public, so code outside the assembly can set it; defaults to False.
    ''' </summary>
    Public FileFromUSB As Boolean
    ''' <summary>
    ''' Nothing until assigned; Friend limits access to this assembly.
    ''' </summary>
    Friend FilePath As String

End Class
