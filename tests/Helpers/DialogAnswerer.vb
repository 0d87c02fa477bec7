Option Compare Text
Imports System.Reflection

''' <summary>
''' Answers the dialogs the program opens while it is in use: Mono's MsgBox and MessageBox and its
''' file dialogs are managed forms in Application.OpenForms, so a timer on the test's own thread
''' finds each one as it opens and gives it the next answer. Texts holds what each dialog said.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly Answers As New Queue(Of Object)
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Public ReadOnly Texts As New List(Of String)

    ''' <summary>Each answer is a DialogResult for a message box, a path for a file dialog, or the text for an InputBox.</summary>
    Public Sub New(ParamArray xAnswers As Object())
        For Each Answer In xAnswers
            Answers.Enqueue(Answer)
        Next
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList
            Dim Kind As String = Dialog.GetType.Name
            If Kind = "MessageBoxForm" Then
                Texts.Add(CStr(Dialog.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)))
                Dialog.DialogResult = If(Answers.Count > 0, CType(Answers.Dequeue, DialogResult), DialogResult.OK)
            ElseIf Dialog.Modal AndAlso Dialog.GetType.Assembly Is GetType(Form).Assembly AndAlso Kind.Contains("Dialog") Then
                ' Mono's file view makes thumbnails of the folder's images on a thread that holds a lock
                ' while it waits for this thread, and closing the dialog takes that lock: answer while
                ' the lock is free, and hold it until the dialog is answered.
                Dim Thumbnails As Object = ThumbnailLock(Dialog)
                If Not Threading.Monitor.TryEnter(Thumbnails) Then Continue For
                Try
                    AnswerFileDialog(Dialog, CStr(If(Answers.Count > 0, Answers.Dequeue, Nothing)))
                Finally
                    Threading.Monitor.Exit(Thumbnails)
                End Try
            ElseIf Dialog.Modal AndAlso Dialog.AcceptButton IsNot Nothing AndAlso Dialog.Controls.OfType(Of TextBox).Any Then
                Dialog.Controls.OfType(Of TextBox).First.Text = CStr(Answers.Dequeue)
                Dialog.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    Private Shared Sub AnswerFileDialog(Dialog As Form, Path As String)
        Dim Owner As FileDialog = FindFileDialog(Dialog)
        If Path Is Nothing OrElse Owner Is Nothing Then
            Dialog.DialogResult = DialogResult.Cancel
            Return
        End If
        Dim NameBox = GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance)
        CType(NameBox.GetValue(Owner), ComboBox).Text = Path
        Dim OpenSave = GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance)
        CType(OpenSave.GetValue(Owner), Button).PerformClick()
    End Sub

    Private Shared Function ThumbnailLock(Dialog As Form) As Object
        Dim Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim Owner As FileDialog = FindFileDialog(Dialog)
        Dim View As Object = If(Owner Is Nothing, Nothing, GetType(FileDialog).GetField("mwfFileView", Flags).GetValue(Owner))
        Dim Creator As Object = If(View Is Nothing, Nothing, View.GetType.GetField("thumbCreator", Flags).GetValue(View))
        Return If(Creator Is Nothing, New Object, Creator.GetType.GetField("lockobject", Flags).GetValue(Creator))
    End Function

    Private Shared Function FindFileDialog(Dialog As Form) As FileDialog
        For Each Field In Dialog.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
            If TypeOf Field.GetValue(Dialog) Is FileDialog Then Return CType(Field.GetValue(Dialog), FileDialog)
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub
End Class
