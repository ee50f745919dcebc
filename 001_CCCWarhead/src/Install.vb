' Runs the install when the form's timer first fires: asks about VSync, triple buffering, FPS
' display and physics core, stores answers in Dumpfile's shared fields, then writes config, any AI
' tweaks and extras before opening Completed, the progress bar climbing from 10 to 70.
Option Compare Text

Public Class Install
    Dim i As Integer

    Private Sub Install_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Disabling the timer and checking the counter keep Install from running more than once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        i += 1
        If i = 1 Then
            Timer1.Enabled = False
            Install()
        End If
    End Sub

    Sub Install()
        ' Left empty, so DumpConfig writes "r_width = " and "r_height = " with no number.
        r_width = ""
        r_height = ""

        lblComplete.Text = "Waiting for user input.."
        ProgressBar1.Value = 10

        If MessageBox.Show("Enable Vsync ingame?", "Vsync", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' An Integer assigned to a String field is stored as "1" or "0".
            r_VSync = 1
        Else
            r_VSync = 0
        End If

        ProgressBar1.Value += 10

        ' On other versions the triple buffering field keeps whatever value it already had.
        If DirectXVersion = "dx9" Then
            If MessageBox.Show("Enable d3d9 triple buffering?", "D3D9", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                d3d9_TripleBuffering = 1
            Else
                d3d9_TripleBuffering = 0
            End If
        End If

        ProgressBar1.Value += 10

        If MessageBox.Show("Display FPS info?", "Display info", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            r_displayinfo = 1
        Else
            r_displayinfo = 0
        End If

        ProgressBar1.Value += 10

        ' Cancel returns an empty string, which DumpConfig writes after "sys_physics_CPU = ".
        sys_physics_CPU = InputBox("Process physics on which processor core?" & vbNewLine & _
        "Cancel to set to default.", "Physics processing", "0")

        ProgressBar1.Value += 10

        lblComplete.Text = "Installing config.."

        DumpConfig(DirectXVersion, ShadowType, ConfigLevel, ConfigType, r_width, r_height, r_VSync, d3d9_TripleBuffering, r_displayinfo, sys_physics_CPU)

        ProgressBar1.Value += 10

        If Not AITweak = "" Then
            lblComplete.Text = "Installing AI tweaks.."
            DumpAI_Tweaks(AITweak)
        End If

        ProgressBar1.Value += 10

        lblComplete.Text = "Installing extras.."

        ExtractExtras()

        Completed.Show()
        Me.Close()
    End Sub

End Class
