Imports System.IO
Imports Microsoft.Win32
Imports CCCWarhead
Imports Pages = CCCWarhead.My.MyProject.MyForms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests share Dumpfile's fields and the My.Forms default instances, and the assembly
''' attribute above runs them one at a time.
''' </summary>
Public Class InstallerTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own random folder under
    ''' the temp path.
    ''' </summary>
    Private ReadOnly game As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' These are the default form instances, so the pages that handlers open by name, such as
    ''' Browse, DirectX and Install, are the same objects the tests inspect.
    ''' </summary>
    Private ReadOnly Property Forms As Pages
        Get
            Return CCCWarhead.My.Forms
        End Get
    End Property

    Public Sub New()
        ' Creating Game\config also creates the game root, and the AI tweak files are written into
        ' that subfolder.
        Directory.CreateDirectory(Path.Combine(game, "Game", "config"))
        ' Installdir starts as Nothing so that a rejected folder can be shown as never stored.
        Dumpfile.Installdir = Nothing
        Dumpfile.StopNow = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' StopNow at 0 lets each open page close without its prompt. OpenForms is copied first
        ' because closing a form changes that collection during the loop.
        Dumpfile.StopNow = 0
        For Each f As Form In New ArrayList(Application.OpenForms)
            f.Close()
        Next
        Directory.Delete(game, True)
    End Sub

    <Fact>
    Public Sub IntroNextShowsBrowse()
        Forms.Intro.Show()
        Forms.Intro.btnNext.PerformClick()
        Assert.True(Forms.Browse.Visible)
        ' StopNow ends at 1 because Next lowers it only for Intro's Close and raises it
        ' afterwards.
        Assert.Equal(1, Dumpfile.StopNow)
    End Sub

    <Fact>
    Public Sub BrowseNextNeedsAnExistingFolder()
        Forms.Browse.Show()
        Forms.Browse.txtInstalldir.Text = ""
        Assert.False(Forms.Browse.btnNext.Enabled)

        ' This folder under game was never created, so Directory.Exists fails and the one error
        ' box is answered OK.
        Forms.Browse.txtInstalldir.Text = Path.Combine(game, "missing")
        Using prompts As New Prompts(DialogResult.OK)
            Forms.Browse.btnNext.PerformClick()
            Assert.Contains("does not exist", Assert.Single(prompts.Seen))
        End Using
        Assert.Null(Dumpfile.Installdir)
        Assert.True(Forms.Browse.Visible)

        Forms.Browse.txtInstalldir.Text = game
        Forms.Browse.btnNext.PerformClick()
        ' game has no trailing backslash, so Next appends one.
        Assert.Equal(game & "\", Dumpfile.Installdir)
        Assert.True(Forms.DirectX.Visible)
    End Sub

    <Fact>
    Public Sub BrowseFindsTheFolderThroughTheRegistry()
        Const key As String = "SOFTWARE\Crytek\Crysis WARHEAD"
        ' The key is removed in Finally, so it is gone even when the assertion fails.
        Registry.LocalMachine.CreateSubKey(key).SetValue("InstallPath", game)
        Try
            Forms.Browse.Show()
            Assert.Equal(game, Forms.Browse.txtInstalldir.Text)
        Finally
            Registry.LocalMachine.DeleteSubKeyTree(key)
        End Try
        ' Once the key is deleted, RegValue returns an empty string and reports the reason through
        ' errInfo, which it fills in.
        Dim errInfo As String = ""
        Assert.True(Reg.RegValue(RegistryHive.LocalMachine, key, "InstallPath", errInfo) = "")
        Assert.Equal("No value found for requested registry key", errInfo)
    End Sub

    <Fact>
    Public Sub AdditionalStoresChoicesAndWaitsForBothRequiredOnes()
        Forms.Additional.Show()
        Forms.Additional.grpUS.Checked = True
        Forms.Additional.aiSin.Checked = True
        ' A shadow algorithm and an AI tweak alone leave Next disabled, because the config type is
        ' still missing.
        Assert.False(Forms.Additional.btnNext.Enabled)
        Forms.Additional.installSystem.Checked = True
        Assert.True(Forms.Additional.btnNext.Enabled)
        Assert.Equal({"us", "system", "Sin"}, {Dumpfile.ShadowType, Dumpfile.ConfigType, Dumpfile.AITweak})
        ' aiNone replaces Sin with an empty tweak.
        Forms.Additional.aiNone.Checked = True
        Assert.Equal("", Dumpfile.AITweak)
    End Sub

    <Fact>
    Public Sub CancelAsksOnceAndStaysOnNo()
        Dim page As Additional = Forms.Additional
        page.Show()
        ' StopNow at 1 would make a close prompt. The No answer keeps the page open, and after Yes
        ' the count stays at 2, because Cancel lowers StopNow before closing.
        Dumpfile.StopNow = 1
        Using prompts As New Prompts(DialogResult.No, DialogResult.Yes)
            page.btnCancel.PerformClick()
            Assert.True(page.Visible)
            page.btnCancel.PerformClick()
            Assert.Equal(2, prompts.Seen.Count)
        End Using
        Assert.True(page.IsDisposed)
    End Sub

    <Fact>
    Public Sub InstallWritesConfigTweaksAndExtrasThenShowsCompleted()
        Dumpfile.Installdir = game & "\"
        Dumpfile.DirectXVersion = "dx9" : Dumpfile.ShadowType = "us" : Dumpfile.ConfigLevel = "lvl4+" : Dumpfile.ConfigType = "system"
        Dumpfile.AITweak = "Doom"
        ' The expected lines below pair with these answers in order: Yes gives r_VSync = 1, No
        ' gives d3d9_TripleBuffering = 0, Yes gives r_displayinfo = 1, and 1 gives sys_physics_CPU
        ' = 1.
        Using prompts As New Prompts(DialogResult.Yes, DialogResult.No, DialogResult.Yes, "1")
            Forms.Install.Show()
            ' WaitFor pumps messages, which lets the Prompts timer answer each box while Install
            ' runs on to Completed.
            Assert.True(Prompts.WaitFor(Function() Forms.Completed.Visible))
            Assert.Equal(4, prompts.Seen.Count)
        End Using

        Dim config As String() = File.ReadAllLines(Path.Combine(game, "system.cfg"))
        Assert.Equal({"-- dx9-us-lvl4+-system", "r_width = ", "r_height = ", "r_VSync = 1", "d3d9_TripleBuffering = 0", "r_displayinfo = 1", "sys_physics_CPU = 1"}, config.Take(7))
        Assert.Equal("r_fullscreen = 1", config.Last())
        Assert.True(File.Exists(Path.Combine(game, "Game", "config", "diff_bauer.cfg")))
        Assert.True(File.Exists(Path.Combine(game, "Game", "config", "diff_hard.cfg")))
        For Each extra As String In {"DO NOT READ ME!.txt", "Goodies/Beginner Configs/autoexec.cfg", "Goodies/Beginner Configs/system.cfg", "Goodies/Charts/crysis_SP_cvars_settings.xls", "Goodies/Charts/crysiscvarsvy9.gif"}
            Assert.True(File.Exists(Path.Combine(game, extra)), extra)
        Next
        Dim switcher As String = "CCC-Warhead_Config_switcher.exe"
        Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, switcher)), File.ReadAllBytes(Path.Combine(game, switcher)))
    End Sub

    <Fact>
    Public Sub InstallSkipsTripleBufferingForDirectX10()
        Dumpfile.Installdir = game & "\"
        Dumpfile.DirectXVersion = "dx10" : Dumpfile.ShadowType = "rs" : Dumpfile.ConfigLevel = "lvl1" : Dumpfile.ConfigType = "autoexec"
        Dumpfile.AITweak = ""
        ' With dx10 only two message boxes and the input box are expected, because no
        ' triple-buffering question is asked. The empty AITweak writes no diff_bauer.cfg.
        Using prompts As New Prompts(DialogResult.No, DialogResult.No, "0")
            Forms.Install.Show()
            Assert.True(Prompts.WaitFor(Function() Forms.Completed.Visible))
            Assert.DoesNotContain(prompts.Seen, Function(p) p.Contains("triple"))
        End Using
        Assert.DoesNotContain("d3d9_TripleBuffering", File.ReadAllText(Path.Combine(game, "autoexec.cfg")))
        Assert.False(File.Exists(Path.Combine(game, "Game", "config", "diff_bauer.cfg")))
    End Sub

    <Fact>
    Public Sub SinTweaksWriteOnlyTheBauerFile()
        Dumpfile.Installdir = game & "\"
        Dumpfile.DumpAI_Tweaks("Sin")
        ' Sin writes diff_bauer.cfg alone, whereas Doom in the install test also produces
        ' diff_hard.cfg.
        Assert.Equal({"diff_bauer.cfg"}, Directory.GetFiles(Path.Combine(game, "Game", "config")).Select(AddressOf Path.GetFileName))
    End Sub
End Class
