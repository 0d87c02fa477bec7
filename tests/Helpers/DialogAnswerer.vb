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

    ''' <summary>Each answer is a DialogResult for a message box, or a path for a file dialog.</summary>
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
                AnswerFileDialog(Dialog, CStr(If(Answers.Count > 0, Answers.Dequeue, Nothing)))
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
