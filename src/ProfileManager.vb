Option Compare Text
Imports System
Imports DevComponents.DotNetBar
''' <summary>
''' The base form and all controls are declared in ProfileManager.Designer.vb.
''' </summary>
Public Class ProfileManager
End Class
