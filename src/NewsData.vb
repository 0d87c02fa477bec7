Option Compare Text

''' <summary>
''' Friend fields let code in the same assembly set SiteName and Image directly, since those
''' properties have no setter.
''' </summary>
Public Class NewsData
    Friend _siteName As String
    Friend _link As String
    Friend _title As String
    ''' <summary>
    ''' The posting date is kept as plain text, so nothing here parses or checks it.
    ''' </summary>
    Friend _postDate As String
    Friend _image As Image

    Public ReadOnly Property SiteName() As String
        Get
            Return _siteName
        End Get
    End Property

    Public ReadOnly Property Image() As Image
        Get
            Return _image
        End Get
    End Property

    Public Property Link() As String
        Get
            Return _link
        End Get
        Set(ByVal value As String)
            _link = value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return _title
        End Get
        Set(ByVal value As String)
            _title = value
        End Set
    End Property

    Public Property PostDate() As String
        Get
            Return _postDate
        End Get
        Set(ByVal value As String)
            _postDate = value
        End Set
    End Property

    ''' <summary>
    ''' The explicit values 0 to 3 fix each feed kind's integer, so converting an integer back
    ''' yields the same kind.
    ''' </summary>
    Public Enum NewsType
        Facebook = 0
        Twitter = 1
        Xbox = 2
        IGN = 3
    End Enum
End Class
