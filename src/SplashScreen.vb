''' <summary>
''' Code half of the startup form, whose loading and progress controls the designer declares.
''' </summary>
Public NotInheritable Class SplashScreen
End Class
