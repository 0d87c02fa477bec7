Partial Class SaintsRow3
    ''' <summary>
    ''' Steps by 4 from Melee &amp;H4C83 to Left &amp;H4CAB. Melee through Special equal the Max
    ''' entries of MaxWeaponsOffsets, so edit both together.
    ''' </summary>
    Enum MaxLevelOffsets As Long
        None = 0

        Melee = &H4C83
        Pistol = &H4C87
        SMG = &H4C8B
        Shotgun = &H4C8F
        Rifle = &H4C93
        Explosive = &H4C97
        Special = &H4C9B

        Top = &H4C9F
        Right = &H4CA3
        Bottom = &H4CA7
        Left = &H4CAB

    End Enum

End Class
