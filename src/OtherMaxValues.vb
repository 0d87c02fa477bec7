Partial Class SaintsRow3
    Enum OtherMaxValues As Long
        None = 0
        InfiniteSprint1 = 9999
        ''' <summary>
        ''' 999999999 is below 2147483647, so it also fits a signed 32-bit Integer.
        ''' </summary>
        MaxRespect = 999999999
        Infinite = 1176256502
    End Enum

End Class
