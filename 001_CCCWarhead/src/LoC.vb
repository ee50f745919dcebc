' Lets the user pick one of six configuration levels and passes the choice on through
' Dumpfile.ConfigLevel, enabling Next once a level is set. Hovering a level shows its hardware
' requirements in Information, and hovering the form restores the prompt. Dumpfile.StopNow is
' shared with the close handler: 1 makes a close ask for confirmation, 0 lets it through silently,
' so the Cancel, Previous and Next buttons set it to 0 before Me.Close.
Option Compare Text

Public Class LoC
    Dim selectionlevel As String
    Dim intCheck As Integer

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Cleared so FormClosing does not ask the same question again when Me.Close runs.
            Dumpfile.StopNow = 0
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' Cleared so FormClosing lets this form go without a prompt, then restored to 1 once the
        ' close has finished.
        Dumpfile.StopNow = 0
        DirectX.Show()
        Me.Close()
        Dumpfile.StopNow = 1
    End Sub

    Private Sub Low_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Low.CheckedChanged, LowToMedium.CheckedChanged, Medium.CheckedChanged, MediumToHigh.CheckedChanged, High.CheckedChanged, UltraHigh.CheckedChanged
        Static intCheck As Integer
        'Setting the variable that will be used to choose the right files
        If sender Is Low Then
            ' Levels map to fixed codes: Low lvl1 up to MediumToHigh lvl4, High lvl4+, UltraHigh
            ' lvl5. Only the control that raised the event is checked, not whether it is now
            ' checked.
            selectionlevel = "lvl1"
            intCheck = 0
        ElseIf sender Is LowToMedium Then
            selectionlevel = "lvl2"
            intCheck = 0
        ElseIf sender Is Medium Then
            selectionlevel = "lvl3"
            intCheck = 0
        ElseIf sender Is MediumToHigh Then
            selectionlevel = "lvl4"
            intCheck = 0

        ElseIf sender Is High Then
            selectionlevel = "lvl4+"
            If intCheck = 0 Then
                intCheck = 1
            End If
        ElseIf sender Is UltraHigh Then
            selectionlevel = "lvl5"
            intCheck = 0

        End If
        ' Written on every event, so ConfigLevel follows the last control that raised
        ' CheckedChanged.
        Dumpfile.ConfigLevel = selectionlevel
        ' A String field starts as Nothing, which VB compares equal to "", so this exits only
        ' while no level has been assigned. Nothing here disables Next again.
        If selectionlevel = "" Then
            Exit Sub
        Else
            btnNext.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each level's tooltip is set on its first hover.
    ''' </summary>
    Private Sub Low_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Low.MouseEnter, LowToMedium.MouseEnter, Medium.MouseEnter, MediumToHigh.MouseEnter, High.MouseEnter, UltraHigh.MouseEnter
        ' Runs on every hover: the requirements text is replaced and the control's tooltip is set
        ' again each time.
        If sender Is Low Then
            Information.Text = "CPU: " & vbCrLf & "Single core processor" & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8600/8500 256MB and up" & vbCrLf & "performance is acceptable" & vbCrLf & vbCrLf & "RAM: " & vbCrLf & "1GB and up"
            Me.ToolTip1.SetToolTip(Me.Low, "'OLD'Gaming PC")
        ElseIf sender Is LowToMedium Then
            Information.Text = "CPU: " & vbCrLf & "Dual core processor" & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT 256-320MB, 7950GT & up" & vbCrLf & "performance is acceptable" & vbCrLf & vbCrLf & "RAM: " & vbCrLf & "2GB and up"
            Me.ToolTip1.SetToolTip(Me.LowToMedium, "'Low-end'Gaming-PC")
        ElseIf sender Is Medium Then
            Information.Text = "CPU: " & vbCrLf & "Dual core processor " & vbCrLf & vbCrLf & "Graphics:" & vbCrLf & "8800GT/GTS [old]320-640MB" & vbCrLf & "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2GB and up"
            Me.ToolTip1.SetToolTip(Me.Medium, "Good'Gaming-PC")
        ElseIf sender Is MediumToHigh Then
            Information.Text = "CPU:" & vbCrLf & "Dual or More core processor " & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT/9600GT & up" & vbCrLf & "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2Gb and up"
            Me.ToolTip1.SetToolTip(Me.MediumToHigh, "'Great'Gaming-PC")
        ElseIf sender Is High Then
            Information.Text = "CPU:" & vbCrLf & "Dual or More core processor " & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT[g92]/9800GTX & up" & vbCrLf & "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2Gb and up"
            Me.ToolTip1.SetToolTip(Me.High, "Identical to level 4 but with added postprocessing effects.")
        ElseIf sender Is UltraHigh Then
            Information.Text = "CPU:" & vbCrLf & "Quad or more core processor " & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "9800GX2  X/GTX260/280 & up" & vbCrLf & "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "4Gb and up"
            Me.ToolTip1.SetToolTip(Me.UltraHigh, "LATEST Hardware only")
        End If
    End Sub

    Private Sub LoC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only a close while StopNow is 1 prompts; No sets e.Cancel and keeps the form open, and
        ' Yes lets the close go on.
        If Dumpfile.StopNow = 1 Then
            If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub LevelOfConfig_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' Fires when the pointer reaches the form's own surface, so moving off a level control
        ' puts the prompt back.
        Information.Text = "Hover over a config to view" & vbCrLf & "PC Requirements."
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Same handoff as Previous, but forward to Additional, with ConfigLevel already holding
        ' the chosen level.
        Dumpfile.StopNow = 0
        Additional.Show()
        Me.Close()
        Dumpfile.StopNow = 1

    End Sub

    Private Sub LoC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
