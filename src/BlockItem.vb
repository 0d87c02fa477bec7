Option Compare Text

''' <summary>
''' Plain data holder. Value and BackupValue are Object, so callers must cast them, and NameData
''' stays Nothing until an array is assigned.
''' </summary>
Public Class BlockItem
    Public NameOffset As Long
    Public NameLength As Integer
    Public NameData() As Byte
    Public ValueOffset As Long
    Public Value As Object
    Public UnknownValue As Integer
    Public BackupValue As Object
    Public Index As Integer
    Public HasValue As Boolean
End Class
