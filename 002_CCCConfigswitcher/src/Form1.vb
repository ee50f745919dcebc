''' <summary>
''' Windows form that collects the choices for a generated config and hands them to Dumpfile. Each
''' option control writes one string field on Dumpfile as it changes or is clicked. The level
''' controls also fill the Information box and tooltip on hover. Form1_Load seeds defaults so every
''' choice field starts non-empty. Button1_Click checks that the four choice fields are set, asks a
''' few yes/no and numeric questions, and passes all values to Dumpfile.DumpConfig in one call.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Raised only by InstallAutoexec_CheckedChanged, and at most once per run because of that
    ''' method's static guard.
    ''' </summary>
    Dim intCheck As Integer
#Region "Tooltipinfo"
    ''' <summary>
    ''' Hover handler shared by all six level controls: the sender picks the requirements text for
    ''' Information and sets the matching tooltip on that same control, so the text swaps whenever
    ''' the pointer enters a different level.
    ''' </summary>
    Private Sub Low_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles UltraHigh.MouseEnter, Low.MouseEnter, LowToMedium.MouseEnter, Medium.MouseEnter, MediumToHigh.MouseEnter, High.MouseEnter
        If sender Is Low Then
            Information.Text = "CPU: " & vbCrLf & "Single core processor" & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8600/8500 256MB and up" & vbCrLf & _
            "performance is acceptable" & vbCrLf & vbCrLf & "RAM: " & vbCrLf & "1GB and up"
            ToolTip1.SetToolTip(Low, "'OLD'Gaming PC")
        ElseIf sender Is LowToMedium Then
            Information.Text = "CPU: " & vbCrLf & "Dual core processor" & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT 256-320MB, 7950GT & up" & vbCrLf & _
            "performance is acceptable" & vbCrLf & vbCrLf & "RAM: " & vbCrLf & "2GB and up"
            ToolTip1.SetToolTip(LowToMedium, "'Low-end'Gaming-PC")
        ElseIf sender Is Medium Then
            Information.Text = "CPU: " & vbCrLf & "Dual core processor " & vbCrLf & vbCrLf & "Graphics:" & vbCrLf & "8800GT/GTS [old]320-640MB" & vbCrLf & _
            "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2GB and up"
            ToolTip1.SetToolTip(Medium, "Good'Gaming-PC")
        ElseIf sender Is MediumToHigh Then
            Information.Text = "CPU:" + vbCrLf & "Dual or More core processor " & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT/9600GT & up" & vbCrLf & _
            "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2Gb and up"
            ToolTip1.SetToolTip(MediumToHigh, "'Great'Gaming-PC")
        ElseIf sender Is High Then
            Information.Text = "CPU:" + vbCrLf & "Dual or More core processor " & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT[g92]/9800GTX & up" & vbCrLf & _
            "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2Gb and up"
            ' High's tooltip describes it relative to level 4, matching the lvl4+ code it gets in
            ' Low_Click.
            ToolTip1.SetToolTip(High, "Identical to level 4 but with added postprocessing effects.")
        ElseIf sender Is UltraHigh Then
            Information.Text = "CPU:" + vbCrLf & "Quad or more core processor " & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "9800GX2  X/GTX260/280 & up" & vbCrLf & _
            "performance is acceptable" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "4Gb and up"
            ToolTip1.SetToolTip(UltraHigh, "LATEST Hardware only")
        End If
    End Sub
    Private Sub InstallAutoexec_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles installSystem.CheckedChanged, InstallAutoexec.CheckedChanged
        ' Static, so it persists across calls and is shared by both senders; only the very first
        ' change of either control reaches the intCheck increment.
        Static intTypeCheck As Integer
        If sender Is InstallAutoexec Then
            Dumpfile.ConfigType = "autoexec"
        ElseIf sender Is installSystem Then
            Dumpfile.ConfigType = "system"
        End If
        If intTypeCheck <= 0 Then
            intCheck += 1
        End If
        intTypeCheck += 1
    End Sub
    ''' <summary>
    ''' The result depends on the sender. For vdx9 it is dx9 when vdx9 is checked and empty
    ''' otherwise. For vdx10, a checked vdx10 overrides to dx10. For example, sender vdx10 with
    ''' vdx10 checked and vdx9 unchecked gives dx10.
    ''' </summary>
    Private Sub vdx9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles vdx9.CheckedChanged, vdx10.CheckedChanged
        Dim TempDirectX As String = ""
        If vdx9.Checked = True Then
            TempDirectX = "dx9"
        End If
        If sender Is vdx10 Then
            If vdx10.Checked = True Then
                TempDirectX = "dx10"
            End If
        End If
        ' Overwritten on every event, even with an empty string, so Dumpfile.DirectXVersion
        ' reflects whichever of the two events ran last.
        Dumpfile.DirectXVersion = TempDirectX
    End Sub
    Sub Buttoncheck()

    End Sub
    Private Sub Low_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles UltraHigh.Click, Low.Click, LowToMedium.Click, Medium.Click, MediumToHigh.Click, High.Click
        Static intLevelCheck As Integer
        If sender Is Low Then
            Dumpfile.ConfigLevel = "lvl1"
            intLevelCheck = 0
        ElseIf sender Is LowToMedium Then
            Dumpfile.ConfigLevel = "lvl2"
            intLevelCheck = 0
        ElseIf sender Is Medium Then
            Dumpfile.ConfigLevel = "lvl3"
            intLevelCheck = 0
        ElseIf sender Is MediumToHigh Then
            Dumpfile.ConfigLevel = "lvl4"
            intLevelCheck = 0
        ElseIf sender Is High Then
            ' High writes lvl4+, a code separate from MediumToHigh's lvl4.
            Dumpfile.ConfigLevel = "lvl4+"
            If intLevelCheck = 0 Then
                intLevelCheck = 1
            End If
        ElseIf sender Is UltraHigh Then
            Dumpfile.ConfigLevel = "lvl5"
            intLevelCheck = 0
        End If
    End Sub
#End Region
    Private Sub grpRS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles grpUS.CheckedChanged, grpRS.CheckedChanged
        If sender Is grpRS Then
            Dumpfile.ShadowType = "rs"
        ElseIf sender Is grpUS Then
            Dumpfile.ShadowType = "us"
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim strErrormessage As String = ""
        Dim I As Integer = 0
        ' Set before validation, so Installdir holds the base directory even when the click ends
        ' in an error.
        Dumpfile.Installdir = AppDomain.CurrentDomain.BaseDirectory
        If Dumpfile.DirectXVersion = "" Then
            strErrormessage &= vbCrLf & "-Please select a DirectX version."
            I += 1
        End If
        If Dumpfile.ShadowType = "" Then
            strErrormessage &= vbCrLf & "-Please select a Shadow Algorithm."
            I += 1
        End If
        If Dumpfile.ConfigType = "" Then
            strErrormessage &= vbCrLf & "-Please select your type of config."
            I += 1
        End If
        If Dumpfile.ConfigLevel = "" Then
            strErrormessage &= vbCrLf & "-Please select a config level."
            I += 1
        End If
        If I > 0 Then
            MessageBox.Show("The following error(s) occured:" & strErrormessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Render size is the primary screen's full bounds rather than a user choice.
        Dumpfile.r_width = My.Computer.Screen.Bounds.Width
        Dumpfile.r_height = My.Computer.Screen.Bounds.Height
        If MessageBox.Show("Enable Vsync ingame?", "Vsync", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dumpfile.r_VSync = 1
        Else
            Dumpfile.r_VSync = 0
        End If
        ' Triple buffering is asked only for dx9; otherwise the field keeps its earlier value and
        ' is still passed to DumpConfig.
        If Dumpfile.DirectXVersion = "dx9" Then
            If MessageBox.Show("Enable d3d9 triple buffering?", "D3D9", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Dumpfile.d3d9_TripleBuffering = 1
            Else
                Dumpfile.d3d9_TripleBuffering = 0
            End If
        End If
        If MessageBox.Show("Display FPS info?", "Display info", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dumpfile.r_displayinfo = 1
        Else
            Dumpfile.r_displayinfo = 0
        End If
        ' InputBox returns an empty string on Cancel, so that is what sys_physics_CPU receives
        ' then; typed text is stored as entered.
        Dumpfile.sys_physics_CPU = InputBox("Process physics on which processor core?" & vbCrLf & "Cancel to set to default.", "Physics processing", "0")
        Dumpfile.DumpConfig(Dumpfile.DirectXVersion, Dumpfile.ShadowType, Dumpfile.ConfigLevel, Dumpfile.ConfigType, Dumpfile.r_width, Dumpfile.r_height, _
        Dumpfile.r_VSync, Dumpfile.d3d9_TripleBuffering, Dumpfile.r_displayinfo, Dumpfile.sys_physics_CPU)
        MessageBox.Show("Config created in" & vbCrLf & AppDomain.CurrentDomain.BaseDirectory, "Done", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    ''' <summary>
    ''' Fields are seeded directly because the Checked assignments only partly reach them. vdx9,
    ''' grpRS and InstallAutoexec fire CheckedChanged handlers that write the same values. The level
    ''' controls are handled on Click, so Low.Checked alone would not set ConfigLevel.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dumpfile.DirectXVersion = "dx9" 'a precaution 
        Dumpfile.ShadowType = "rs"
        Dumpfile.ConfigType = "autoexec"
        Dumpfile.ConfigLevel = "lvl1"
        vdx9.Checked = True
        grpRS.Checked = True
        InstallAutoexec.Checked = True
        Low.Checked = True
    End Sub
    Private Sub Medium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Medium.CheckedChanged

    End Sub
End Class
