Option Compare Text
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports ExtractionX.MoviePackageBuilder
''' <summary>
''' Hosts an embedded browser for looking up gamer profiles; both handlers call a page script with
''' errors suppressed, so a missing document or script raises nothing.
''' </summary>
Public Class GamerTagViewer
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend CarButtonTrigger As Boolean = False
    Private Sub GamerTagViewer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Hide()
        ' Placed after Hide so the form is hidden even when the script call below fails.
        On Error Resume Next
        WebBrowser.Document.InvokeScript("")
    End Sub

    Private Sub WebBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        On Error Resume Next
        WebBrowser.Document.InvokeScript("")
    End Sub
End Class
