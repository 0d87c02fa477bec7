Option Compare Text

Imports Xbox_360_Tools_Infinity.My
Imports Xbox_360_Tools_Infinity.Resources

''' <summary>
''' Read-only record of one chat message: the properties only expose the Friend backing fields, so
''' only code in the same assembly can fill them.
''' </summary>
Public Class ChatMessage
    Friend _userID As String
    Public ReadOnly Property UserID As String
        Get
            Return _userID
        End Get
    End Property
    Friend _userName As String
    Public ReadOnly Property UserName As String
        Get
            Return _userName
        End Get
    End Property
    Friend _message As String
    Public ReadOnly Property Message As String
        Get
            Return _message
        End Get
    End Property
    ''' <summary>
    ''' Kept as plain text, so this class neither parses nor orders times.
    ''' </summary>
    Friend _timeStamp As String
    Public ReadOnly Property TimeStamp As String
        Get
            Return _timeStamp
        End Get
    End Property
    ''' <summary>
    ''' Returns the message text, not the user name.
    ''' </summary>
    Public ReadOnly Property Name As String
        Get
            Return Message
        End Get
    End Property
End Class
