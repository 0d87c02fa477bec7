Option Compare Text

Imports PackageX.PackageXX
Imports PackageX.FileSystems.STFS
Imports PackageX.FileSystems.FATX

Public Class Gamer_Picture_Pack_Creator
    Friend GameList As Dictionary(Of Integer, String)
    ''' <summary>
    ''' Being ReadOnly, the array reference can only be assigned in a declaration or a constructor,
    ''' though its elements stay writable.
    ''' </summary>
    Friend ReadOnly LookupTable As UInteger()
    Friend PackageIO As PackageX.IO.Xbox360IO
    Friend IsBusy As Boolean
    Friend SelectedTitleID As String
    Friend Cancelled As Boolean
    Friend PictureCount As Integer

    ''' <summary>
    ''' Describes one named object, with its type string and its size as an unsigned byte count.
    ''' </summary>
    Private Class ObjectEntry
        Friend ObjectName, ObjectType As String
        Friend FileSize As UInteger
    End Class
End Class
