Option Compare Text
''' <summary>
''' Declares the PackageX readers, formats and devices that the editors hold as fields.
''' </summary>
Namespace Global.PackageX
    Public Class NFSXML
    End Class
End Namespace

Namespace Global.PackageX.IO
    ''' <summary>
    ''' The stream a package is read from and written to, at byte offsets.
    ''' </summary>
    Public Class Xbox360IO
        Friend ReadOnly Stream As System.IO.Stream

        Friend Sub New(ByVal Stream As System.IO.Stream)
            Me.Stream = Stream
        End Sub

        ''' <summary>
        ''' Reads Count bytes at Offset; fewer come back where the stream ends first.
        ''' </summary>
        Friend Function ReadBytes(ByVal Offset As Long, ByVal Count As Integer) As Byte()
            Stream.Position = Offset
            Return New System.IO.BinaryReader(Stream).ReadBytes(Count)
        End Function

        Friend Sub WriteBytes(ByVal Offset As Long, ByVal Data As Byte())
            Stream.Position = Offset
            Stream.Write(Data, 0, Data.Length)
        End Sub
    End Class

    Public Class EndianIO
    End Class
End Namespace

Namespace Global.PackageX.Other
    Public Class Zip
    End Class
End Namespace

Namespace Global.PackageX.Games.Left4Dead2
    Public Class IceKey
    End Class
End Namespace

Namespace Global.PackageX.FileFormats
    Public Class GamerProfile
    End Class
End Namespace

Namespace Global.PackageX.Media
    Public Class MusicFile
    End Class
End Namespace

Namespace Global.PackageX.PackageXX
    Public Class ReaderX
    End Class
End Namespace

Namespace Global.PackageX.PackageXX.USB
    Public Class Drive
    End Class
End Namespace
