Option Compare Text
Imports System
Imports System.Collections.Generic
''' <summary>
''' Bundles a list of property items with a path and an index; the class has no behaviour of its
''' own.
''' </summary>
Public Class PropertyTable
    Public Propertys As List(Of PropertyItem)
    Public Path As String
    Public Index As Integer
End Class
