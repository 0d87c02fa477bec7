Imports System.IO

''' <summary>
''' Merges with the designer partial class, so this form inherits Office2007Form and gets all its
''' controls.
''' </summary>
Public Class BladeKitten

    Public FileFromUSB As Boolean

    ''' <summary>
    ''' These Friend fields are visible only inside this assembly, unlike the Public flag above.
    ''' </summary>
    Friend SaveStream As FileStream
    Friend OpenDialog As OpenFileDialog
    Friend FilePath As String
    Friend FileOffset As Long
    Friend FileName As String
End Class
