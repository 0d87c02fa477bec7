Partial Class SaintsRow3
    ''' <summary>
    ''' Members take implicit values from None = 0 to Difficulty = 11, so inserting one renumbers
    ''' every later member.
    ''' </summary>
    Enum CellType
        None
        Melee
        Pistol
        SMG
        Shotgun
        Rifle
        Explosive
        Special
        Thrown
        Stats
        TrueFalse
        Difficulty
    End Enum
End Class
