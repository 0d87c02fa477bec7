Imports System.Security.Cryptography

Namespace U
''' <summary>
''' Fields are Friend, reachable only inside this assembly, while the four Value properties are
''' Public auto-implemented ones with hidden backing fields; reference members start as Nothing and
''' Flag as False.
''' </summary>
Friend Class T

    Friend Text1 As String
    Friend Text2 As String
    Friend Text3 As String
    Friend Text4 As String
    Friend Text5 As String
    Friend Text6 As String

    Friend Image1 As Image
    Friend Image2 As Image

    Friend PictureBox1 As PictureBox

    Friend Flag As Boolean

    Public Property Value1 As String

    Public Property Value2 As String

    Public Property Value3 As String

    Public Property Value4 As String
End Class
End Namespace
