Partial Class SaintsRow3
    ''' <summary>
    ''' Values run from 0 to 2 without gaps, so an index from 0 to 2 maps directly onto a member.
    ''' </summary>
    Enum Difficultys As Long
        Casual = 0
        Normal = 1
        Hardcore = 2
    End Enum

End Class
