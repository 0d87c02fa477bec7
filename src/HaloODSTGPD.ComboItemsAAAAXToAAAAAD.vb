Imports System.Data.SQLite
Imports System.Web
Partial Public Class HaloODSTGPD
    Inherits DevComponents.DotNetBar.Office2007Form
#Region "Vars"
    ''' <summary>
    ''' Each field holds one DevComponents ComboItem and is declared WithEvents, so a method in this
    ''' class can take that item's events through a Handles clause naming the field. The binding
    ''' follows the field rather than the object: assigning a different ComboItem to it moves those
    ''' handlers onto the new item and detaches them from the old one.
    ''' </summary>
    Private WithEvents AAAAX As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' This field, like every other one here, is Nothing until the class assigns it. Reading a
    ''' member through it before then throws NullReferenceException. Setting it back to Nothing
    ''' simply drops any Handles bindings, with no error.
    ''' </summary>
    Private WithEvents AAAAY As DevComponents.Editors.ComboItem
    Private WithEvents AAAAZ As DevComponents.Editors.ComboItem
    Private WithEvents AAAAa As DevComponents.Editors.ComboItem
    Private WithEvents AAAAb As DevComponents.Editors.ComboItem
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
    ''' <summary>
    ''' Because these fields are Private, only code inside HaloODSTGPD can read or reassign them.
    ''' Renaming one therefore means updating only the references inside this class.
    ''' </summary>
    Private WithEvents AAAAAA As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAB As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAC As DevComponents.Editors.ComboItem
    Private WithEvents AAAAAD As DevComponents.Editors.ComboItem
#End Region
End Class
