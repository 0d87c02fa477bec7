Imports System.IO

Partial Public Class HaloODSTGPD
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Combo Items"
    ''' <summary>
    ''' Declares the combo-box entries for the window's drop-down lists as WithEvents fields, so
    ''' Handles clauses can bind their events.
    ''' </summary>
    Private WithEvents AAH, AAI, AAJ, AAK, AAL, AAM, AAN, AAO, AAP, AAQ, AAR, AAS, AAT, AAU, AAV, AAW, AAX, AAY, AAZ, AAh2, AAi2, AAj2, AAk2, AAl2, AAm2, AAn2, AAo2, AAp2, AAq2, AAr2, AAs2 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Like any reference field, each holds Nothing until assigned.
    ''' </summary>
    Private WithEvents AAt2, AAu2, AAv2, AAw2, AAx2, AAy2, AAz2, AAAA, AAAB, AAAC, AAAD, AAAE, AAAF, AAAG, AAAH, AAAI, AAAJ, AAAK, AAAL, AAAM, AAAN, AAAO As DevComponents.Editors.ComboItem
#End Region

End Class
