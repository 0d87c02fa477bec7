Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Public Class PennyArcade
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    ''' <summary>
    ''' Two separate streams are kept as fields, one named for slot 0 and one general.
    ''' </summary>
    Friend Slot0Stream As Stream
    Friend GeneralStream As Stream
    ''' <summary>
    ''' NewCard and FileLoaded are plain Boolean fields, so both start False until code sets them.
    ''' </summary>
    Friend NewCard As Boolean
    Friend Player As STFSContentPackage
    Friend FileLoaded As Boolean
    Friend sPath As String
    Friend AppPath As String
End Class
