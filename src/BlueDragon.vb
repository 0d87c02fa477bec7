Imports DevComponents.DotNetBar

''' <summary>
''' Partial half of the form declared in the designer file, adding a Boolean flag and string fields
''' whose names pair with the money, medal, stat and max-all controls declared there.
''' </summary>
Public Class BlueDragon
    ''' <summary>
    ''' Public, unlike the Friend fields below, so code outside this assembly can read or set it.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend ItemAddress_Medals As String
    Friend ItemAddress_Money As String
    Friend KlukeItemAddress_MaxAll As String
    Friend ShuItemAddress_MaxAll As String
    Friend JiroItemAddress_MaxAll As String
    ''' <summary>
    ''' Each member's fields run in the order HP, MP, SP, XP, Level, the same five stats each member
    ''' has inputs for in the designer file.
    ''' </summary>
    Friend EnemyAddress_Kluke_HP As String
    Friend EnemyAddress_Kluke_MP As String
    Friend EnemyAddress_Kluke_SP As String
    Friend EnemyAddress_Kluke_XP As String
    Friend EnemyAddress_Kluke_Level As String
    Friend EnemyAddress_Shu_HP As String
    Friend EnemyAddress_Shu_MP As String
    Friend EnemyAddress_Shu_SP As String
    Friend EnemyAddress_Shu_XP As String
    Friend EnemyAddress_Shu_Level As String
    Friend EnemyAddress_Jiro_HP As String
    Friend EnemyAddress_Jiro_MP As String
    Friend EnemyAddress_Jiro_SP As String
    Friend EnemyAddress_Jiro_XP As String
    Friend EnemyAddress_Jiro_Level As String
    Friend EnemyAddress_Marmaro_HP As String
    Friend EnemyAddress_Marmaro_MP As String
    Friend EnemyAddress_Marmaro_SP As String
    Friend EnemyAddress_Marmaro_XP As String
    Friend EnemyAddress_Marmaro_Level As String
    Friend EnemyAddress_Zola_HP As String
    Friend MarmaroItemAddress_MaxAll As String
    Friend ZolaItemAddress_MaxAll As String
End Class
