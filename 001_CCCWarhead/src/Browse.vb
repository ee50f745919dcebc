Option Compare Text
Imports Microsoft.Win32

''' <summary>
''' Wizard step where the user gives the game's folder, stored in Dumpfile.Installdir with a
''' trailing backslash because Extras joins file names to it without a separator.
''' </summary>
Public Class Browse

    Private Sub Browse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The game's setup records its folder here; a folder already chosen is kept when the user
        ' comes back with Previous.
        If Dumpfile.Installdir = "" Then
            ' If the value is absent, RegValue yields an empty string. The empty text then keeps
            ' Next disabled through txtInstalldir_TextChanged.
            txtInstalldir.Text = Reg.RegValue(RegistryHive.LocalMachine, "SOFTWARE\Crytek\Crysis WARHEAD", "InstallPath", "")
        Else
            txtInstalldir.Text = Dumpfile.Installdir
        End If
    End Sub

    Private Sub txtInstalldir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInstalldir.TextChanged
        ' Only emptiness is checked here. Whether the folder exists is left to btnNext_Click.
        btnNext.Enabled = txtInstalldir.Text <> ""
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' Setting Text raises TextChanged, which enables Next again.
            txtInstalldir.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            ' Lowered after the user's Yes so that FormClosing does not ask twice.
            Dumpfile.StopNow = 0
            Me.Close()
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' StopNow is held at 0 for this Close and raised afterwards, so a later close of the
        ' wizard still asks for confirmation.
        Dumpfile.StopNow = 0
        Intro.Show()
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' For a missing folder, the error is shown and the handler returns before Installdir is
        ' touched. The page stays open.
        If Not IO.Directory.Exists(txtInstalldir.Text) Then
            MessageBox.Show("The folder " & txtInstalldir.Text & " does not exist.", "Folder not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dumpfile.Installdir = txtInstalldir.Text
        ' A typed D:\Game is stored as D:\Game\, while D:\Game\ is kept as it is. The stored path
        ' therefore ends in exactly one added backslash at most.
        If Not Dumpfile.Installdir.EndsWith("\") Then Dumpfile.Installdir &= "\"
        DirectX.Show()
        Dumpfile.StopNow = 0
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub

    Private Sub Browse_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only closes made while StopNow is 1 ask for confirmation. Any answer but Yes sets Cancel
        ' and keeps the page.
        If Dumpfile.StopNow = 1 Then
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
            If result <> DialogResult.Yes Then e.Cancel = True
        End If
    End Sub
End Class
