' A wizard step where the user picks a DirectX target from three checkboxes; the choice goes to
' Dumpfile.DirectXVersion and enables Next. Dumpfile.StopNow is the shared flag that decides
' whether closing the form asks for confirmation.
Option Compare Text

Public Class DirectX
    Dim selectiondx As String
    Dim intCheck As Integer
    ''' <summary>
    ''' One handler serves all three boxes. Checking xpdx9 clears both others, while either Vista
    ''' box only clears xpdx9.
    ''' </summary>
    Private Sub xpdx9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xpdx9.CheckedChanged, vdx9.CheckedChanged, vdx10.CheckedChanged
        If sender Is xpdx9 Then
            If xpdx9.Checked Then
                selectiondx = "dx9"
                ' Unchecking a box raises this handler again, but the Checked test fails there, so
                ' only the version is rewritten.
                vdx9.Checked = False
                vdx10.Checked = False
            End If
        ElseIf sender Is vdx9 Then
            If vdx9.Checked Then
                selectiondx = "dx9"
                xpdx9.Checked = False
            End If
        ElseIf sender Is vdx10 Then
            If vdx10.Checked Then
                selectiondx = "dx10"
                xpdx9.Checked = False
            End If
        End If
        ' Unchecking never clears selectiondx, so the last checked choice is what gets stored.
        Dumpfile.DirectXVersion = selectiondx
        ' Next stays disabled until a box is checked once, and is never disabled again here.
        If selectiondx = "" Then Exit Sub
        btnNext.Enabled = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            ' A zero flag makes FormClosing skip its prompt, since the user has already confirmed.
            Dumpfile.StopNow = 0
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' The flag is cleared so this Close does not prompt, then set back to 1 so later closes
        ' will prompt.
        Dumpfile.StopNow = 0
        Browse.Show()
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        LoC.Show()
        Dumpfile.StopNow = 0
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub

    Private Sub DirectX_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close that no button started, such as the title-bar button, still has the flag at
        ' 1.
        If Dumpfile.StopNow = 1 Then
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
            If result = DialogResult.Yes Then

            Else
                ' Cancelling the close keeps the form open.
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub DirectX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
