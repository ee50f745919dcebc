Imports System.IO
Imports CCC_Config_switcher

Public Class SwitcherTests
    Implements IDisposable

    ''' <summary>
    ''' Each instance gets its own Form1, which writes autoexec.cfg into the run's base folder. That
    ''' file is deleted before and after every test.
    ''' </summary>
    Private ReadOnly form As New Form1()
    Private ReadOnly config As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "autoexec.cfg")

    Public Sub New()
        File.Delete(config)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        File.Delete(config)
    End Sub

    <Fact>
    Public Sub LoadsWithItsDefaultsAndBanner()
        ' Loading Form1 sets these Dumpfile values, so every test starts from dx9, rs, autoexec
        ' and lvl1.
        Assert.Equal({"dx9", "rs", "autoexec", "lvl1"}, {Dumpfile.DirectXVersion, Dumpfile.ShadowType, Dumpfile.ConfigType, Dumpfile.ConfigLevel})
        Assert.NotNull(form.Panel1.BackgroundImage)
    End Sub

    <Fact>
    Public Sub SwitchWritesTheConfigIntoItsOwnFolder()
        ' Medium selects lvl3, as the first line of the written config shows.
        form.Medium.PerformClick()
        ' No, Yes and Yes give r_VSync 0, triple buffering 1 and r_displayinfo 1. Then 2 sets
        ' sys_physics_CPU, and OK closes a final message that names the folder written to.
        Using prompts As New Prompts(DialogResult.No, DialogResult.Yes, DialogResult.Yes, "2", DialogResult.OK)
            form.Button1.PerformClick()
            Assert.Equal(5, prompts.Seen.Count)
            Assert.Contains(AppDomain.CurrentDomain.BaseDirectory, prompts.Seen.Last())
        End Using
        Dim screen As Drawing.Rectangle = Windows.Forms.Screen.PrimaryScreen.Bounds
        Assert.Equal({"-- dx9-rs-lvl3-autoexec", "r_width = " & screen.Width, "r_height = " & screen.Height, "r_VSync = 0", "d3d9_TripleBuffering = 1", "r_displayinfo = 1", "sys_physics_CPU = 2"}, File.ReadAllLines(config).Take(7))
    End Sub

    <Fact>
    Public Sub AnEmptyChoiceIsNamedAndNothingIsWritten()
        ' With only the shadow type cleared, the single message names just that choice and no file
        ' is written.
        Dumpfile.ShadowType = ""
        Using prompts As New Prompts(DialogResult.OK)
            form.Button1.PerformClick()
            Dim message As String = Assert.Single(prompts.Seen)
            Assert.Contains("-Please select a Shadow Algorithm.", message)
            Assert.DoesNotContain("DirectX", message)
        End Using
        Assert.False(File.Exists(config))
    End Sub
End Class
