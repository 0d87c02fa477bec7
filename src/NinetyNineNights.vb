Option Compare Text
''' <summary>
''' Holds a USB-origin flag and two location strings for the open save.
''' </summary>
Public Class NinetyNineNights

    Public FileFromUSB As Boolean
    Friend ni_playerLoc As String
    Friend ni_subLoc As String
End Class
