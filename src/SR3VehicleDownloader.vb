Option Compare Text

Imports System.IO
Imports System.Xml.XPath
Imports System.Windows.Forms

''' <summary>
''' Keeps web text, an XPath document and its navigator, a stream and list-view items.
''' </summary>
Public Class SR3VehicleDownloader

    Dim WebData As String
    Dim XPathDoc As XPathDocument
    Dim XPathNav As XPathNavigator
    Dim VehicleStream As Stream
    ''' <summary>
    ''' Hides the inherited Form.ParentForm, so inside this class the name means this SR3Garage
    ''' field.
    ''' </summary>
    Dim ParentForm As SR3Garage
    Dim ListViewItems As List(Of ListViewItem)
End Class
