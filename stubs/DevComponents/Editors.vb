' Stand-in for DevComponents DotNetBar, a commercial control suite that no registry serves:
' each type sits on the nearest Windows Forms control, with only the members the program calls.
Namespace DevComponents.Editors

    ''' <summary>An entry of a ComboBoxEx, shown by its Text.</summary>
    Public Class ComboItem
        Inherits Component

        Public Property Text As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>A whole-number box over the Int32 range; setting Text sets Value.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(value As Integer)
                MyBase.Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Dim number As Integer
                If Integer.TryParse(value, number) Then Me.Value = number
            End Set
        End Property
    End Class

    Public Class DoubleInput
        Inherits NumericUpDown
    End Class

    Public Class IPAddressInput
        Inherits MaskedTextBox
    End Class

End Namespace
