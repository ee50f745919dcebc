''' <summary>
''' Cancel button closes the Intro form first, then this form.
''' </summary>
Public Class Completed
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Intro.Close()
        Me.Close()
    End Sub
End Class
