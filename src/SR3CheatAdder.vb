Option Compare Text

''' <summary>
''' Keeps cheat lists for a form; AddingAllCheats starts False and NewCheats is public.
''' </summary>
Public Class SR3CheatAdder

    Public NewCheats As List(Of SaintsRow3.SR3Cheat)
    Dim AddingAllCheats As Boolean = False
    Dim Cheats As List(Of SaintsRow3.SR3Cheat)
    Dim CheatListViewItems As List(Of ListViewItem)

End Class
