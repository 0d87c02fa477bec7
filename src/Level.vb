Partial Class SaintsRow3
    ''' <summary>
    ''' Each level sets one more low bit: 0, then 1, then 3 (binary 11), then 7 (binary 111).
    ''' </summary>
    Enum Level
        One = 0
        Two = 1
        Three = 3
        Four = 7
    End Enum

End Class
