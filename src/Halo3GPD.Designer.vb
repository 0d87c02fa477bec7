Partial Class Halo3GPD
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "variables"
    Private WithEvents ComboItem20 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem21 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem22 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem25 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem26 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem27 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem28 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem29 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem30 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem31 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem32 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem33 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem34 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem35 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem36 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem37 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem38 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem39 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem40 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem41 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem42 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem43 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem44 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem45 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem46 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem47 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem48 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem49 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem50 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem51 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem52 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem53 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem54 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem55 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem56 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem57 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem58 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem59 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem60 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem61 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem62 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem63 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem64 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem65 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem66 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem67 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem68 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem69 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem70 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem71 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem72 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem73 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem74 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem75 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem76 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem77 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem78 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem79 As DevComponents.Editors.ComboItem
#End Region
End Class
