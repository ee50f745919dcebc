Imports System.Reflection

''' <summary>
''' Answers the modal prompts that the code under test opens, in order, from a timer on the test's
''' own thread: a DialogResult for a MessageBox, a String for an InputBox. Each prompt's text is
''' kept in Seen. A prompt with no answer left, or a MessageBox given a String, is cancelled, so no
''' test ever waits on one.
''' </summary>
Friend Class Prompts
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As Queue(Of Object)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New(ByVal ParamArray answers() As Object)
        Me.answers = New Queue(Of Object)(answers)
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In New ArrayList(Application.OpenForms)
            If Not f.Modal OrElse answered.Contains(f) Then Continue For
            answered.Add(f)
            Dim answer As Object = If(answers.Count > 0, answers.Dequeue(), Nothing)
            Dim box As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
            If box Is Nothing Then
                Seen.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(TypeOf answer Is DialogResult, CType(answer, DialogResult), DialogResult.Cancel)
            Else
                Seen.Add(String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                If answer Is Nothing Then f.DialogResult = DialogResult.Cancel : Continue For
                box.Text = CStr(answer)
                CType(f.AcceptButton, Button).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Runs the message loop until the condition holds, for ten seconds at most.</summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(10)
        While Not condition() AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return condition()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
