Partial Public Class HaloODSTGPD
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Variables"

    ''' <summary>
    ''' Declares a run of DevComponents ComboItem fields on the partial HaloODSTGPD form, so every
    ''' other partial declaration of the class can reach them by name. Each field holds Nothing
    ''' until something assigns it. Friend limits access to code in the same assembly.
    ''' </summary>
    Friend WithEvents z As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Being declared WithEvents lets any method in the class attach to this field's events with a
    ''' Handles clause. Reassigning the field moves those handlers from the old object to the new
    ''' one, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents AA As DevComponents.Editors.ComboItem
    Friend WithEvents AB As DevComponents.Editors.ComboItem
    Friend WithEvents AC As DevComponents.Editors.ComboItem
    Friend WithEvents AD As DevComponents.Editors.ComboItem
    Friend WithEvents AE As DevComponents.Editors.ComboItem
    Friend WithEvents AF As DevComponents.Editors.ComboItem
    Friend WithEvents AG As DevComponents.Editors.ComboItem
    Friend WithEvents AH As DevComponents.Editors.ComboItem
    Friend WithEvents AI As DevComponents.Editors.ComboItem
    Friend WithEvents AJ As DevComponents.Editors.ComboItem
    Friend WithEvents AK As DevComponents.Editors.ComboItem
    Friend WithEvents AL As DevComponents.Editors.ComboItem
    Friend WithEvents AM As DevComponents.Editors.ComboItem
    Friend WithEvents AN As DevComponents.Editors.ComboItem
    Friend WithEvents AO As DevComponents.Editors.ComboItem
    Friend WithEvents AP As DevComponents.Editors.ComboItem
    Friend WithEvents AQ As DevComponents.Editors.ComboItem
    Friend WithEvents AR As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' The brackets are required because As is a Visual Basic keyword; without them the declaration
    ''' does not compile. Code elsewhere must also write [AS] to refer to this field.
    ''' </summary>
    Friend WithEvents [AS] As DevComponents.Editors.ComboItem
    Friend WithEvents AT As DevComponents.Editors.ComboItem
    Friend WithEvents AU As DevComponents.Editors.ComboItem
    Friend WithEvents AV As DevComponents.Editors.ComboItem
    Friend WithEvents AW As DevComponents.Editors.ComboItem
    Friend WithEvents AX As DevComponents.Editors.ComboItem
    Friend WithEvents AY As DevComponents.Editors.ComboItem
    Friend WithEvents AZ As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Visual Basic names ignore case, so a plain Aa would clash with AA declared above. The
    ''' trailing 2 keeps this series, Aa2 through Az2, distinct from the AA through AZ series.
    ''' </summary>
    Friend WithEvents Aa2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ab2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ac2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ad2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ae2 As DevComponents.Editors.ComboItem
    Friend WithEvents Af2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ag2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ah2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ai2 As DevComponents.Editors.ComboItem
    Friend WithEvents Aj2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ak2 As DevComponents.Editors.ComboItem
    Friend WithEvents Al2 As DevComponents.Editors.ComboItem
    Friend WithEvents Am2 As DevComponents.Editors.ComboItem
    Friend WithEvents An2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ao2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ap2 As DevComponents.Editors.ComboItem
    Friend WithEvents Aq2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ar2 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' As2 needs no brackets because the digit makes it an ordinary identifier rather than the
    ''' keyword As.
    ''' </summary>
    Friend WithEvents As2 As DevComponents.Editors.ComboItem
    Friend WithEvents At2 As DevComponents.Editors.ComboItem
    Friend WithEvents Au2 As DevComponents.Editors.ComboItem
    Friend WithEvents Av2 As DevComponents.Editors.ComboItem
    Friend WithEvents Aw2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ax2 As DevComponents.Editors.ComboItem
    Friend WithEvents Ay2 As DevComponents.Editors.ComboItem
    Friend WithEvents Az2 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' The three-letter series AAA through AAG follows. These names do not collide, regardless of
    ''' case, with any two-letter or digit-suffixed name above.
    ''' </summary>
    Friend WithEvents AAA As DevComponents.Editors.ComboItem
    Friend WithEvents AAB As DevComponents.Editors.ComboItem
    Friend WithEvents AAC As DevComponents.Editors.ComboItem
    Friend WithEvents AAD As DevComponents.Editors.ComboItem
    Friend WithEvents AAE As DevComponents.Editors.ComboItem
    Friend WithEvents AAF As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Any field added to this list must differ, ignoring case, from every name above, or the class
    ''' fails to compile.
    ''' </summary>
    Friend WithEvents AAG As DevComponents.Editors.ComboItem

#End Region

End Class
