Partial Class SaintsRow3
    ''' <summary>
    ''' Values are not contiguous: each block of 16 uses only its first ten numbers, such as 0 to 9,
    ''' 16 to 25 and 32 to 41. A member therefore cannot be found by adding 1 to the one before it,
    ''' and a new value must fit an unused slot.
    ''' </summary>
    Public Enum UpgradeOffsets As Long
        CollectibleFinder = 0
        DualWieldPistols = 1
        DualWieldSMG = 2
        NotorietyDeckers1 = 3
        NotorietyDeckers2 = 4
        NotorietyDeckers3 = 5
        NotoretyLuchadores1 = 6
        NotoretyLuchadores2 = 7
        NotoretyLuchadores3 = 8
        NotoretyMorningstar1 = 9
        NotoretyMorningstar2 = 16
        NotoretyMorningstar3 = 17
        NotoretyPolice1 = 18
        NotoretyPolice2 = 19
        NotoretyPolice3 = 20
        RiviveSpeed1 = 21
        RiviveSpeed2 = 22
        RiviveSpeed3 = 23
        SkillPickpocket = 24
        SkillScavenger = 25
        SprintIncrease1 = 32
        SprintIncrease2 = 33
        SprintIncrease3 = 34
        SprintIncrease4 = 35
        SprintIncrease5 = 36
        HealthRegen1 = 37
        HealthRegen2 = 38
        HealthRegen3 = 39
        HealthRegen4 = 40
        HealthUpgrade1 = 41
        ''' <summary>
        ''' Shows the skip inside one series: HealthUpgrade1 is 41 but HealthUpgrade2 is 48, not 42.
        ''' </summary>
        HealthUpgrade2 = 48
        HealthUpgrade3 = 49
        HealthUpgrade4 = 50
        DamageBullet1 = 51
        DamageBullet2 = 52
        DamageBullet3 = 53
        DamageBullet4 = 54
        DamageExpllosive1 = 55
        DamageExpllosive2 = 56
        DamageExpllosive3 = 57
        DamageExpllosive4 = 64
        DamageFall1 = 65
        DamageFall2 = 66
        DamageFall3 = 67
        DamageFall4 = 68
        DamageFire1 = 69
        DamageFire2 = 70
        DamageFire3 = 71
        DamageFire4 = 72
        DamageVehicle1 = 73
        DamageVehicle2 = 80
        DamageVehicle3 = 81
        DamageVehicle4 = 82
        ExplosionsNoRagdoll = 83
        AmmoExplosive = 84
        AmmoGrenades1 = 85
        AmmoGrenades2 = 86
        AmmoGrenades3 = 87
        AmmoGrenades4 = 88
        AmmoPistol1 = 89
        AmmoPistol2 = 96
        AmmoPistol3 = 97
        AmmoPistol4 = 98
        AmmoRifle1 = 99
        AmmoRifle2 = 100
        AmmoRifle3 = 101
        AmmoRifle4 = 102
        AmmoShotgun1 = 103
        AmmoShotgun2 = 104
        AmmoShotgun3 = 105
        AmmoShotgun4 = 112
        AmmoSMG1 = 113
        AmmoSMG2 = 114
        AmmoSMG3 = 115
        AmmoSMG4 = 116
        AmmoSpecial1 = 117
        AmmoSpecial2 = 118
        AmmoSpecial3 = 119
        AmmoSpecial4 = 120
        FasterReloads1 = 121
        FasterReloads2 = 128
        FasterReloads3 = 129
        InstantReloadPistols = 130
        InstantReloadRifles = 131
        InstantReloadShotguns = 132
        InstantReloadSMGS = 133
        MeleeMuscles1 = 134
        MeleeMuscles2 = 135
        MeleeMuscles3 = 136
        SkillNitrous = 137
        GangFollowers1 = 144
        GangFollowers2 = 145
        GangFollowers3 = 146
        GangHealthIncrease1 = 147
        GangHealthIncrease2 = 148
        GangHealthIncrease3 = 149
        GangReviveTimer1 = 150
        GangReviveTimer2 = 151
        GangReviveTimer3 = 152
        GangWeaponsShotguns = 153
        ''' <summary>
        ''' Numbering jumps from GangWeaponsShotguns = 153 to 256, leaving 154 to 255 unused.
        ''' </summary>
        GangWeaponsSMGS = 256
        GangWeaponsRifles = 257
        HomieHealthIncrease1 = 258
        HomieHealthIncrease2 = 259
        HomieHealthIncrease3 = 260
        ''' <summary>
        ''' This group, declared out of numeric order, uses 17195 plus multiples of 8, up to 17379.
        ''' 17299 is the only value of that form in the range that no member takes, so check for
        ''' clashes before adding one.
        ''' </summary>
        HomieHeli = 17315
        HomieSaintsBackup = 17219
        HomieTank = 17307
        HomieVehicleDelivery = 17195
        HomieVTOL = 17323
        HomieZombieBackup = 17339
        NotorietyWipeGang = 17355
        NotorietyWipePolice = 17347
        NotorietyWipeLaw = 17363
        ''' <summary>
        ''' Continues the 256 block straight after HomieHealthIncrease3 = 260: 261 to 265, then 272
        ''' to 279, with the same gap of six.
        ''' </summary>
        BonusCash = 261
        BonusHoBusiness = 262
        BonusHourlyCityIncome1 = 263
        BonusHourlyCityIncome2 = 264
        BonusHourlyCityIncome3 = 265
        BonusRespect1 = 272
        BonusRespect2 = 273
        BonusRespect3 = 274
        CityTakeover = 275
        DiscountVehicles = 276
        SwapCashForRespect1 = 277
        SwapCashForRespect2 = 278
        SwapCashForRespect3 = 279
        AngelUnmasked = 17235
        AngelMasked = 17243
        HomieJoshBirk = 17283
        HomieKinzieKensignton = 17251
        HomieNyteblayde = 17291
        HomieOleg = 17267
        HomiePierceWashington = 17203
        HomieShaundi = 17211
        HomieZimos = 17259
        SwatBackup = 17331
        HomieViola = 17275
        Taxi = 17371
        Ambulance = 17379
        ZombieGat = 17227
    End Enum

End Class
