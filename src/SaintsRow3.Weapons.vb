Partial Class SaintsRow3
    ''' <summary>
    ''' Weapons is As Integer, while the category enums below are As Long. Every value matches a
    ''' Weapons member, so it fits 32 bits and CInt of a category member cannot overflow.
    ''' </summary>
    Enum Weapons As Integer
        ''' <summary>
        ''' 0 is used by no other member.
        ''' </summary>
        None = 0

        ApocaFist = -877450309
        Woodsman = -1904311207
        NoCturne = -1395513110
        BaseballBat = 837884828
        StunGun = 1637954728
        ThePenetrator = -108458240
        Shepherd = -392169155
        KA1Kobra = -587911447
        TEKZ10 = -1308147012
        D4THBlossom = 901185484
        CyberBlaster = 1666126968
        GraveDigger = 620663381
        AS3Ultimax = -1414415369
        S3XHammer = -262705853
        K8Krukov = 296085562
        AR55 = 829288380
        ViperLaserRifle = -989063380
        Annihilator = -1441716272
        SatchelCharges = 564338850
        MCManus2015 = -984742247
        ReaperDrone = 2039755164
        RCPossessor = 527166382
        SA3Airstrike = 1554895477
        CyberBuster = -1138643451
        SonicBoom = 1690427134
        Grenades = -141804337
        Molotovs = 616533598
        Flashbangs = 1369072933
        FartInAJar = 1369072934
        ElectricGrenades = -556999192
        BlingShotgun = 653546867
        SharkOMatic = -307356663
        TOGO13 = 1438412054

        ''' <summary>
        ''' MolluskLauncher, Incinerator, MiniGun, GLG20 and ShockHammer appear in no category enum
        ''' below.
        ''' </summary>
        MolluskLauncher = -2014134915

        Incinerator = 541563136

        MiniGun = 1553436919

        GLG20 = 618366966


        ShockHammer = 524120611
    End Enum

    ''' <summary>
    ''' Each category enum repeats the Weapons members of its group with identical numbers, so a
    ''' value changed here must also be changed in Weapons, and the other way round.
    ''' </summary>
    Enum Melees As Long
        ApocaFist = -877450309
        Woodsman = -1904311207
        NoCturne = -1395513110
        BaseballBat = 837884828
        StunGun = 1637954728
        ThePenetrator = -108458240
    End Enum

    Enum Pistols As Long
        Shepherd = -392169155
        KA1Kobra = -587911447
    End Enum

    Enum SMGS As Long
        TEKZ10 = -1308147012
        D4THBlossom = 901185484
        CyberBlaster = 1666126968
    End Enum

    Enum Shotguns As Long
        GraveDigger = 620663381
        AS3Ultimax = -1414415369
        S3XHammer = -262705853
        BlingShotgun = 653546867
        SharkOMatic = -307356663
    End Enum

    Enum Rifles As Long
        K8Krukov = 296085562
        AR55 = 829288380
        ViperLaserRifle = -989063380
        TOGO13 = 1438412054
    End Enum

    Enum Explosives As Long
        Annihilator = -1441716272
        SatchelCharges = 564338850
    End Enum

    Enum Specials As Long
        MCManus2015 = -984742247
        ReaperDrone = 2039755164
        RCPossessor = 527166382
        SA3Airstrike = 1554895477
        CyberBuster = -1138643451
        SonicBoom = 1690427134
    End Enum

    Enum Throwns As Long
        Grenades = -141804337
        Molotovs = 616533598
        Flashbangs = 1369072933
        FartInAJar = 1369072934
        ElectricGrenades = -556999192
    End Enum

End Class
