Option Compare Text

Imports DevComponents.DotNetBar
Imports System.Windows.Forms

''' <summary>
''' Keeps a public vehicle list, one current vehicle, cached list-view items, an SR3 field and an
''' OpeningUp flag that starts True.
''' </summary>
Public Class SR3Garage

    Public Vehicles As List(Of SaintsRow3.SR3Vehicle)
    Dim OpeningUp As Boolean = True
    Dim CurrentVehicle As SaintsRow3.SR3Vehicle
    Dim VehicleListViewItems As List(Of ListViewItem)
    Dim SR3 As SaintsRow3

End Class
