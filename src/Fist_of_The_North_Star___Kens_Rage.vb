Option Compare Text
''' <summary>
''' Completes the Designer form with the MaxATK, MaxDEF, MaxSTR and MaxSP check boxes.
''' </summary>
Public Class Fist_of_The_North_Star___Kens_Rage
    Public FileFromUSB As Boolean
    Friend Filename As String
End Class
