Option Compare Text

''' <summary>
''' Keeps the profile tree nodes in a List, which stays Nothing until it is assigned.
''' </summary>
Public Class AllAchievementUsers
    Friend ProfileNodes As Generic.List(Of DevComponents.AdvTree.Node)

End Class
