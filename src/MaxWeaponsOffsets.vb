Partial Class SaintsRow3
    ''' <summary>
    ''' Melee to Special repeat WeaponsOffsets and step by &amp;H1C (28), though here the name is
    ''' Explosives rather than Explosive.
    ''' </summary>
    Enum MaxWeaponsOffsets As Long
        None = 0

        Melee = &H4A68

        Pistol = &H4A84

        SMG = &H4AA0

        Shotgun = &H4ABC

        Rifle = &H4AD8

        Explosives = &H4AF4


        Special = &H4B10



        ''' <summary>
        ''' MaxMelee to MaxSpecial duplicate MaxLevelOffsets Melee to Special.
        ''' </summary>
        MaxMelee = &H4C83

        MaxPistol = &H4C87

        MaxSMG = &H4C8B

        MaxShotgun = &H4C8F

        MaxRifle = &H4C93

        MaxExplosive = &H4C97

        MaxSpecial = &H4C9B

    End Enum
End Class
