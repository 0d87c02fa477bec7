Imports System.IO, System.Security.Cryptography, System.Text, DevComponents.DotNetBar
Partial Public Class Halo3GPD
    Inherits Office2007Form

#Region "Enums"

    ''' <summary>
    ''' The values are explicit and run from 0 to 4 with no gaps, so casting an Integer in that
    ''' range gives a named member; casting any other Integer raises no error but yields a value
    ''' with no name.
    ''' </summary>
    Private Enum FieldKind As Integer
        Kind0 = 0
        Kind1 = 1
        Kind2 = 2
        Kind3 = 3
        Kind4 = 4
    End Enum
    ''' <summary>
    ''' The levels run in order from Easy = 0 to Legendary = 3, so a comparison such as &gt;= Heroic
    ''' picks the two highest levels.
    ''' </summary>
    Private Enum Difficulty As Integer
        Easy = 0
        Normal = 1
        Heroic = 2
        Legendary = 3
    End Enum
#End Region

End Class
