Partial Class SaintsRow3
    Enum OtherOffsets As Long
        None = 0
        Cash = 19040
        RespectLevel = 17424
        ''' <summary>
        ''' Respect1, Respect2 and RespectLevel sit 4 apart, at 17416, 17420 and 17424.
        ''' </summary>
        Respect1 = 17416
        Respect2 = 17420
        InfiniteSprint1 = 13122

        InfiniteSprint2 = 19008
        InfiniteHealth = 19004
        Difficulty = 11111

    End Enum

End Class
