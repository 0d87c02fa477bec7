Option Compare Text

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The dir setting starts as the program's own folder, ending in a backslash.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If My.Settings.dir = "" Then My.Settings.dir = Application.Info.DirectoryPath & "\"
        End Sub

    End Class

End Namespace
