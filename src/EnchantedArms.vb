Option Compare Text

''' <summary>
''' Partial form class; its designer half pairs money and casino coin inputs, each with a max check
''' box.
''' </summary>
Public Class EnchantedArms

    Public FileFromUSB As Boolean
    Friend file_00000067 As String
    Friend file_00000068 As String
    Friend con As String
End Class
