Partial Class SaintsRow3
    ''' <summary>
    ''' The plain values are 28 apart in slot order, but the Max values are not: Bottom 19388, Top
    ''' 19392, Left 19396, Right 19400.
    ''' </summary>
    Enum ThrownType As Long
        Top = 19244
        TopMax = 19392

        Right = 19272
        RightMax = 19400

        Bottom = 19300
        BottomMax = 19388

        Left = 19328
        LeftMax = 19396
    End Enum


End Class
