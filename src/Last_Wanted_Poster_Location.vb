Option Compare Text
''' <summary>
''' Picture-only window, showing one PictureBox declared in its designer part.
''' </summary>
Public Class Last_Wanted_Poster_Location

End Class
