Partial Public Class Halo3GPD
    Inherits DevComponents.DotNetBar.Office2007Form

    Private WithEvents ComboItem80 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem81 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem82 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem83 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem84 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' When a WithEvents field is assigned a new ComboItem, Visual Basic removes the Handles-clause
    ''' handlers from the old object and attaches them to the new one. Replacing an item therefore
    ''' keeps its event wiring, but a handler added with AddHandler is not carried over.
    ''' </summary>
    Private WithEvents ComboItem85 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem86 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem87 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem88 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem89 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem90 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem91 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem92 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem93 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem94 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem95 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem96 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem97 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem98 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem99 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Being Private, these fields are visible to every Partial declaration of Halo3GPD but to no
    ''' other class. Code elsewhere can only reach an item through the list that contains it.
    ''' </summary>
    Private WithEvents ComboItem100 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem101 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem102 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem103 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem104 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem105 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem106 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem107 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem108 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem109 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem110 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem111 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem112 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem113 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem114 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Renaming or removing any of these fields causes a compile error in every Handles clause or
    ''' statement that names it. Such references must be updated together with the field.
    ''' </summary>
    Private WithEvents ComboItem115 As DevComponents.Editors.ComboItem
End Class
