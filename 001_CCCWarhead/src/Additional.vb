Option Compare Text

''' <summary>
''' Wizard step where the user picks the shadow algorithm, the config type and the AI tweaks that
''' are stored in Dumpfile.ShadowType, Dumpfile.ConfigType and Dumpfile.AITweak.
''' </summary>
Public Class Additional

    ''' <summary>
    ''' One handler serves all seven radio buttons, which form three groups: shadow algorithm,
    ''' config file and AI tweak. sender is typed Object, so Checked and the Is comparisons work on
    ''' whichever button raised the event.
    ''' </summary>
    Private Sub grpRS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpRS.CheckedChanged, grpUS.CheckedChanged, InstallAutoexec.CheckedChanged, installSystem.CheckedChanged, aiNone.CheckedChanged, aiDoom.CheckedChanged, aiSin.CheckedChanged
        ' The button being cleared raises this too; only the checked one stores its value.
        If Not sender.Checked Then Exit Sub
        If sender Is grpRS Then
            Dumpfile.ShadowType = "rs"
        ElseIf sender Is grpUS Then
            Dumpfile.ShadowType = "us"
        ElseIf sender Is InstallAutoexec Then
            Dumpfile.ConfigType = "autoexec"
        ElseIf sender Is installSystem Then
            Dumpfile.ConfigType = "system"
        ElseIf sender Is aiNone Then
            Dumpfile.AITweak = ""
        ElseIf sender Is aiDoom Then
            Dumpfile.AITweak = "Doom"
        ElseIf sender Is aiSin Then
            Dumpfile.AITweak = "Sin"
        End If
        ' The AI tweak is optional because aiNone stores an empty string, so Next waits only for a
        ' shadow algorithm and a config type. For example, grpUS plus aiSin leaves Next disabled
        ' until installSystem or InstallAutoexec is checked too.
        btnNext.Enabled = (grpRS.Checked Or grpUS.Checked) And (InstallAutoexec.Checked Or installSystem.Checked)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The user has already answered Yes, so StopNow is lowered to keep FormClosing from
            ' asking the same question a second time.
            Dumpfile.StopNow = 0
            Me.Close()
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' StopNow is 0 only around Close, so this page closes without a prompt. It is then raised
        ' again so that a close the user starts on the next page asks first.
        Dumpfile.StopNow = 0
        LoC.Show()
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Next follows the same pattern as Previous. Install opens, this page closes silently, and
        ' the confirmation is re-armed afterwards.
        Dumpfile.StopNow = 0
        Install.Show()
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub

    Private Sub Additional_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close made while StopNow is 1, such as the title-bar button, reaches the
        ' question. Any answer but Yes cancels the close and the wizard stays open.
        If Dumpfile.StopNow = 1 Then
            If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            End If
        End If
    End Sub
End Class
