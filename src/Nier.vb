Option Compare Text
Imports DevComponents.DotNetBar

''' <summary>
''' Holds a USB-origin flag and two location strings, one for the player and one for the sub-file.
''' </summary>
Public Class Nier

    Public FileFromUSB As Boolean
    Friend CurrentPlayerLocation As String
    Friend CurrentSubFileLocation As String
End Class
