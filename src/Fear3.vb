Option Compare Text
Imports PackageX.FileSystems.STFS
Imports PackageX.Profile
''' <summary>
''' Code half of the form whose inputs and Max check boxes the Designer partial declares.
''' </summary>
Public Class Fear3
    Public FileFromUSB As Boolean

    ''' <summary>
    ''' These six fields are typed String despite the AsShort in their names.
    ''' </summary>
    Friend XPValueAsShort As String
    Friend ContractionsValueAsShort As String
    Friend CampaignValueAsShort As String
    Friend SoulSurvivorValueAsShort As String
    Friend SoulkingValueAsShort As String
    Friend FuckingRunValueAsShort As String
    Friend FilePath As String
    Friend FileName As String
End Class
