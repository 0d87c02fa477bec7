Option Compare Text
''' <summary>
''' Picture-only window; its designer part supplies the single PictureBox it shows.
''' </summary>
Public Class Last_Playmate_Location

End Class
