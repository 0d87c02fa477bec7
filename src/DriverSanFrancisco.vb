Option Compare Text

''' <summary>
''' Partial form class; its designer half supplies a single money input with its max check box.
''' </summary>
Public Class DriverSanFrancisco

    Public FileFromUSB As Boolean
    Friend con As String
    Friend game As String
    Friend con2 As String
End Class
