Imports System.Windows.Forms
''' <summary>
''' Dialog listing added vehicles, offering either an OK button or Yes/No buttons.
''' </summary>
Public Class SR3Dialog
    Public Enum MessageBoxType
        OK = 0
        YESNO = 1
    End Enum
End Class
