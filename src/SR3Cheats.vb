Option Compare Text


''' <summary>
''' Keeps a public cheat list, cached list-view items and an SR3 field.
''' </summary>
Public Class SR3Cheats

    Public xCurrentCheats As List(Of SaintsRow3.SR3Cheat)
    Dim CheatListViewItems As List(Of ListViewItem)
    Dim SR3 As SaintsRow3

End Class
