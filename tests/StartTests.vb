Option Compare Text
Imports System.Reflection

''' <summary>
''' The program's start, its list of editors, and the Gamer Tag Viewer opened from it.
''' </summary>
Public Class StartTests

    ''' <summary>Activates the entry of the main window's list as a double click would.</summary>
    Friend Shared Sub ActivateEditor(Main As Xbox360ToolsInfinity, Name As String)
        ' FindItemWithText matches the start of an item's text, not case.
        Dim Item As ListViewItem = Main.EditorsListView.FindItemWithText(Name)
        Item.Selected = True
        ' OnItemActivate is protected, so it is called through reflection; the item is selected
        ' first so that the handler sees it.
        GetType(ListView).GetMethod("OnItemActivate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.EditorsListView, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartShowsTheSplashThenTheEditorsAndOpensOne()
        Dim SplashSeen As Boolean, Listed As New List(Of String), ViewerShown As Boolean
        ' The timer only ticks inside the message loop started by Run, so all the checking happens
        ' from within that loop.
        Dim Watch As New Timer With {.Interval = 100}
        AddHandler Watch.Tick,
            Sub()
                Dim Forms = Application.OpenForms.Cast(Of Form).ToList
                SplashSeen = SplashSeen OrElse Forms.OfType(Of SplashScreen).Any(Function(f) f.Visible)
                Dim Main = Forms.OfType(Of Xbox360ToolsInfinity).FirstOrDefault
                ' Returning keeps the timer ticking until the main window is shown and no splash
                ' screen is visible.
                If Main Is Nothing OrElse Not Main.Visible OrElse Forms.OfType(Of SplashScreen).Any(Function(f) f.Visible) Then Return
                Watch.Stop()
                Listed.AddRange(Main.EditorsListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                ActivateEditor(Main, "Gamer Tag Viewer")
                ViewerShown = App.Forms.GamerTagViewer.Visible
                App.Forms.GamerTagViewer.Close()
                ' Closing the main window ends Run, so control reaches the assertions.
                Main.Close()
            End Sub
        Watch.Start()
        ' Run with no arguments starts the program as a plain launch would.
        App.Application.Run(New String() {})
        Assert.True(SplashSeen)
        Assert.Contains("Gamer Tag Viewer", Listed)
        Assert.True(ViewerShown)
    End Sub

    <Fact>
    Public Sub GamerTagViewerHidesWhenClosedAndOpensAgain()
        Dim Main As New Xbox360ToolsInfinity
        Main.Show()
        ActivateEditor(Main, "Gamer Tag Viewer")
        Dim Viewer = App.Forms.GamerTagViewer
        Assert.True(Viewer.Visible)
        Viewer.Close()
        ' The same instance is now hidden, not replaced; activating the entry again shows it once
        ' more.
        Assert.False(Viewer.Visible)
        ActivateEditor(Main, "Gamer Tag Viewer")
        Assert.True(App.Forms.GamerTagViewer.Visible)
        App.Forms.GamerTagViewer.Close()
        Main.Close()
    End Sub

End Class
