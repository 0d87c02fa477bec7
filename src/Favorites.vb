Option Compare Text
Imports System.Data.SQLite

''' <summary>
''' Completes the Designer-declared user control holding the favourites list view.
''' </summary>
Public Class Favorites

End Class
