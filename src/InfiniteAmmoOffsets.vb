Partial Class SaintsRow3
    ''' <summary>
    ''' Melee to Left are spaced 28 apart, the same stride as WeaponsOffsets; for example, Pistol
    ''' 19101 = Melee 19073 + 28.
    ''' </summary>
    Enum InfiniteAmmoOffsets As Long
        None = 0
        Melee = 19073
        Pistol = 19101
        SMG = 19129
        Shotgun = 19157
        Rifle = 19185
        Explosive = 19213
        Special = 19241

        Top = 19269
        Right = 19297
        Bottom = 19325
        Left = 19353

    End Enum

End Class
