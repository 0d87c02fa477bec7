Option Compare Text

Public Class Block
    Public BlockOffset As Long
    Public Index As Integer
    Public BlockItems As List(Of BlockItem)

    ''' <summary>
    ''' From Block3 on, the offsets are 16392 apart. Block1 to Block2 is 16396, and Block2 to Block3
    ''' is 32784.
    ''' </summary>
    Public Enum BlockOffsets As Long
        Block1 = 16L
        Block2 = 16412L
        Block3 = 49196L
        AchievementBlock = 65588L
        ActiveBlock = 81980L
        Block6 = 98372L
        LevelUnlockBlock = 114764L
    End Enum
End Class
