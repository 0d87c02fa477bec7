Option Compare Text

''' <summary>
''' Members of a Module are Shared, so Lines is a single array reachable by its bare name.
''' </summary>
Module Y
#Region "Variables"
    ''' <summary>
    ''' Forms that declare their own Lines, such as WayoftheSamurai3, see that field instead of this
    ''' one.
    ''' </summary>
    Friend Lines() As String
#End Region
End Module
