Option Compare Text
Imports System.IO
Public Class GTAIV
    ''' <summary>
    ''' Public, so code outside the form can set it.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend ContentPackage As PackageX.FileSystems.STFS.STFSContentPackage

#Region "Variables"
    ''' <summary>
    ''' Numbering has gaps (no member at &amp;H13, &amp;H14, &amp;H17 to &amp;H19 or &amp;H1F), so
    ''' casting an arbitrary integer can give a value with no named member.
    ''' </summary>
    Public Enum WeaponID As Integer
        None = 0

        Bat = &H1

        PoolCue = &H2

        Knife = &H3

        Grenade = &H4

        Molotov = &H5

        [Nothing] = &H6

        Pistol = &H7

        Unused = &H8

        CombatPistol = &H9

        PumpShotgun = &HA

        CombatShotgun = &HB

        MicroSMG = &HC

        SMG = &HD

        AssaultRifle = &HE

        CarbineRifle = &HF

        CombatSniper = &H10

        SniperRifle = &H11

        RPG = &H12

        GrenadeLauncher = &H15

        AssaultShotgun = &H16

        SawedOffShotgun = &H1A

        Automatic9mm = &H1B

        PipeBomb = &H1C

        Pistol44 = &H1D

        AA12 = &H1E

        GoldUzi = &H21

        P90 = &H20

        M249Saw = &H22

        DSR1 = &H23

        StickyBombs = &H24

    End Enum

    ''' <summary>
    ''' Each of these arrays holds six two-digit hexadecimal strings; all entries start as FF except
    ''' the first entry of MeleeHealth, which is 03.
    ''' </summary>
    Friend UnarmedHealth As String() = {"FF", "FF", "FF", "FF", "FF", "FF"}
    Friend MeleeHealth As String() = {"03", "FF", "FF", "FF", "FF", "FF"}
    Friend HandgunHealth As String() = {"FF", "FF", "FF", "FF", "FF", "FF"}
    Friend SMGHealth As String() = {"FF", "FF", "FF", "FF", "FF", "FF"}
    Friend ShotgunHealth As String() = {"FF", "FF", "FF", "FF", "FF", "FF"}
    ''' <summary>
    ''' Declared without New, so it is Nothing until assigned, and a lookup before then throws
    ''' NullReferenceException; the same holds for WeaponMemoryStatOffsets.
    ''' </summary>
    Friend WeaponMemoryAddress As Dictionary(Of String, WeaponID)
    Friend RifleHealth As String() = {"FF", "FF", "FF", "FF", "FF", "FF"}
    Friend SniperHealth As String() = {"FF", "FF", "FF", "FF", "FF", "FF"}
    Friend WeaponMemoryStatOffsets As Dictionary(Of String, Integer)


    Friend MoneySlot As String = "00"
    Friend FileLoaded As Boolean
    Friend SaveStream As Stream
    Friend FilePath As String
    Friend FileName As String
    ''' <summary>
    ''' These four arrays start as Nothing and must be allocated before any element is read or
    ''' written.
    ''' </summary>
    Friend StatNames As String()
    Friend StatValues As String()
    Friend ValuesChanged As Boolean()
    Friend OriginalValues As String()

#End Region
End Class
