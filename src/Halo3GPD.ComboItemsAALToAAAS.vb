Option Compare Text
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports System.Security.Cryptography
Imports System.Windows.Automation.Peers
Imports DevComponents.DotNetBar.Controls

Partial Public Class Halo3GPD : Inherits Office2007Form

#Region "DevComponents.Editors"

    ''' <summary>
    ''' Each field holds one ComboItem, a single entry of a DotNetBar combo box. Because it is
    ''' declared WithEvents, any method of Halo3GPD, in any part of this partial class, can handle
    ''' its events with a Handles clause, and assigning a new item to the field moves those handlers
    ''' to that item. Until it is assigned, the field is Nothing, so reading one of its properties
    ''' first throws NullReferenceException.
    ''' </summary>
    Private WithEvents AAL As ComboItem
    Private WithEvents AAM As ComboItem
    Private WithEvents AAN As ComboItem
    Private WithEvents AAO As ComboItem
    Private WithEvents AAP As ComboItem
    Private WithEvents AAQ As ComboItem
    Private WithEvents AAR As ComboItem
    Private WithEvents AAS As ComboItem
    Private WithEvents AAT As ComboItem
    Private WithEvents AAU As ComboItem
    Private WithEvents AAV As ComboItem
    Private WithEvents AAW As ComboItem
    Private WithEvents AAX As ComboItem
    Private WithEvents AAY As ComboItem
    Private WithEvents AAZ As ComboItem
    ''' <summary>
    ''' The lowercase series carries the Item suffix because Visual Basic names ignore case: without
    ''' it, AAl would be the same identifier as AAL above and would not compile, and the same holds
    ''' for AAm through AAz.
    ''' </summary>
    Private WithEvents AAaItem As ComboItem
    Private WithEvents AAbItem As ComboItem
    Private WithEvents AAcItem As ComboItem
    Private WithEvents AAdItem As ComboItem
    Private WithEvents AAeItem As ComboItem
    Private WithEvents AAfItem As ComboItem
    Private WithEvents AAgItem As ComboItem
    Private WithEvents AAhItem As ComboItem
    Private WithEvents AAiItem As ComboItem
    Private WithEvents AAjItem As ComboItem
    Private WithEvents AAkItem As ComboItem
    Private WithEvents AAlItem As ComboItem
    Private WithEvents AAmItem As ComboItem
    Private WithEvents AAnItem As ComboItem
    Private WithEvents AAoItem As ComboItem
    Private WithEvents AApItem As ComboItem
    Private WithEvents AAqItem As ComboItem
    Private WithEvents AArItem As ComboItem
    Private WithEvents AAsItem As ComboItem
    Private WithEvents AAtItem As ComboItem
    Private WithEvents AAuItem As ComboItem
    Private WithEvents AAvItem As ComboItem
    Private WithEvents AAwItem As ComboItem
    Private WithEvents AAxItem As ComboItem
    Private WithEvents AAyItem As ComboItem
    Private WithEvents AAzItem As ComboItem
    ''' <summary>
    ''' The four-letter names continue the sequence, and AAAA through AAAS do not clash with the
    ''' three-letter fields because their lengths differ.
    ''' </summary>
    Private WithEvents AAAA As ComboItem
    Private WithEvents AAAB As ComboItem
    Private WithEvents AAAC As ComboItem
    Private WithEvents AAAD As ComboItem
    Private WithEvents AAAE As ComboItem
    Private WithEvents AAAF As ComboItem
    Private WithEvents AAAG As ComboItem
    Private WithEvents AAAH As ComboItem
    Private WithEvents AAAI As ComboItem
    Private WithEvents AAAJ As ComboItem
    Private WithEvents AAAK As ComboItem
    Private WithEvents AAAL As ComboItem
    Private WithEvents AAAM As ComboItem
    Private WithEvents AAAN As ComboItem
    Private WithEvents AAAO As ComboItem
    Private WithEvents AAAP As ComboItem
    Private WithEvents AAAQ As ComboItem
    Private WithEvents AAAR As ComboItem
    ''' <summary>
    ''' Being Private, these items can be reached only from code inside Halo3GPD, not from other
    ''' forms or classes.
    ''' </summary>
    Private WithEvents AAAS As ComboItem

#End Region

End Class
