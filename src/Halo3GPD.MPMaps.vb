Partial Public Class Halo3GPD
    Inherits DevComponents.DotNetBar.Office2007Form

#Region " MP Maps "

    ''' <summary>
    ''' Each field is Nothing until an instance is assigned to it, so reading its properties before
    ''' then throws a NullReferenceException. Being Private, it is still visible to every partial
    ''' part of Halo3GPD, since they compile into one class.
    ''' </summary>
    Private WithEvents AAAAb As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' WithEvents lets any method of this class subscribe to the item's events with a Handles
    ''' clause. Assigning a new object to the field moves those handlers from the old instance to
    ''' the new one.
    ''' </summary>
    Private WithEvents AAAAc As DevComponents.Editors.ComboItem
    Private WithEvents AAAAd As DevComponents.Editors.ComboItem
    Private WithEvents AAAAe As DevComponents.Editors.ComboItem
    Private WithEvents AAAAf As DevComponents.Editors.ComboItem
    Private WithEvents AAAAg As DevComponents.Editors.ComboItem
    Private WithEvents AAAAh As DevComponents.Editors.ComboItem
    Private WithEvents AAAAi As DevComponents.Editors.ComboItem
    Private WithEvents AAAAj As DevComponents.Editors.ComboItem
    Private WithEvents AAAAk As DevComponents.Editors.ComboItem
    Private WithEvents AAAAl As DevComponents.Editors.ComboItem
    Private WithEvents AAAAm As DevComponents.Editors.ComboItem
    Private WithEvents AAAAn As DevComponents.Editors.ComboItem
    Private WithEvents AAAAo As DevComponents.Editors.ComboItem
    Private WithEvents AAAAp As DevComponents.Editors.ComboItem
    Private WithEvents AAAAq As DevComponents.Editors.ComboItem
    Private WithEvents AAAAr As DevComponents.Editors.ComboItem
    Private WithEvents AAAAs As DevComponents.Editors.ComboItem
    Private WithEvents AAAAt As DevComponents.Editors.ComboItem
    Private WithEvents AAAAu As DevComponents.Editors.ComboItem
    Private WithEvents AAAAv As DevComponents.Editors.ComboItem
    Private WithEvents AAAAw As DevComponents.Editors.ComboItem
    Private WithEvents AAAAx As DevComponents.Editors.ComboItem
    Private WithEvents AAAAy As DevComponents.Editors.ComboItem
    Private WithEvents AAAAz As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' These fields are used by name only, so renaming one means changing every reference and
    ''' Handles clause that names it within the class.
    ''' </summary>
    Private WithEvents AAAAAA As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAB As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAC As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAD As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAE As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAF As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAG As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAH As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAI As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAJ As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAK As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAL As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAM As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Declaring a field does not add the entry to any dropdown. An item is listed only once it is
    ''' added to a combo control's item collection. Its place in the list follows the order in which
    ''' it was added, not the order of these declarations.
    ''' </summary>
    Private WithEvents AAAAAN As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAO As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAP As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAQ As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAR As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAS As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAT As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAU As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAV As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAW As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAX As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAY As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAZ As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Field names must stay unique within the whole partial class, which is why these names differ
    ''' from the earlier single-letter sequence.
    ''' </summary>
    Private WithEvents AAAAAa2 As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAb2 As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAc2 As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAd2 As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAe2 As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAf2 As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAg2 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Any further dropdown entry for this group needs its own field declared here, with the same
    ''' type and WithEvents modifier, so that it can be handled the same way.
    ''' </summary>
    Private WithEvents AAAAAh2 As DevComponents.Editors.ComboItem

#End Region

End Class
