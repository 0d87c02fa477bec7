Imports System.Data.SQLite
Imports Microsoft.Win32
Imports System.Web
Imports System.Net.Mail
Imports System.Web.HttpUtility
Imports System.Drawing.Drawing2D

Partial Public Class Halo3GPD
    Inherits DevComponents.DotNetBar.Office2007Form
#Region " Declarations"
    ''' <summary>
    ''' Each of these fields holds one entry object for a drop-down list. Being Private, they can be
    ''' reached only from code inside Halo3GPD. Every field starts as Nothing, so touching a member
    ''' of one before an instance is assigned raises a NullReferenceException.
    ''' </summary>
    Private WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem12 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem13 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem17 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem18 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem19 As DevComponents.Editors.ComboItem
#End Region
End Class
