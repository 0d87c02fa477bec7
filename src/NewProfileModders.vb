Option Compare Text
Imports DevComponents.AdvTree
Imports PackageX
''' <summary>
''' Holds state for the form whose tree lists per-game editors: two USB flags, a string-to-string
''' dictionary, a PackageExplorer reference and a cache switch.
''' </summary>
Public Class NewProfileModders

    Public IsUSB As Boolean
    Friend FromUSB As Boolean
    Friend CreationAndFixDataDictionary As Dictionary(Of String, String)
    Friend PackageExplorer As PackageExplorer
    Friend UseCache As Boolean
End Class
