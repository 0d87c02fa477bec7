Partial Class SaintsRow3

    Enum WeaponsOffsets As Long
        None = 0

        ''' <summary>
        ''' NumberOfGuns sits 4 before Melee; from Melee to ThrownLeft, each slot lies &amp;H1C (28)
        ''' after the one before it.
        ''' </summary>
        NumberOfGuns = &H4A64

        Melee = &H4A68

        Pistol = &H4A84

        SMG = &H4AA0

        Shotgun = &H4ABC

        Rifle = &H4AD8

        Explosive = &H4AF4


        Special = &H4B10

        ThrownTop = &H4B2C

        ThrownRight = &H4B48

        ThrownBottom = &H4B64

        ThrownLeft = &H4B80

    End Enum


End Class
