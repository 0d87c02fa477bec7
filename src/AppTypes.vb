Option Compare Text
''' <summary>
''' Declares the program's own records that the windows hold in lists: an editor of the main
''' window's list, profiles, achievements, favourites and the game data the editors gather.
''' </summary>
Public Class EditorItem
    Public Name As String
    Public ID As Xbox360ToolsInfinity.EditorIDs
End Class

Public Class X3Profile
End Class

Public Class X3TAchievements
End Class

Public Class X3TAchievementCount
End Class

Public Class Favorite
End Class

Public Class GPDData
End Class

Public Class ProfileItem
End Class

Public Class PropertyItem
End Class

Public Class EditableGamePlayOption
End Class

Public Class EditableGamePlayOptionMem
End Class

Public Class GearsofWar3
    Public Class GOW3SaveData
    End Class
End Class
