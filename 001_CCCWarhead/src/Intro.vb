''' <summary>
''' Starts the wizard. Next opens the Browse page and closes this one with StopNow at 0 during Close
''' and 1 afterwards, so later pages confirm a close. Cancel closes only after a Yes.
''' </summary>
Public Class Intro
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Dumpfile.StopNow = 0
            Me.Close()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Browse.Show()
        Dumpfile.StopNow = 0
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub
End Class
