''' <summary>
''' Tests the online updater form 在线升级.Form1 against a temporary served folder that StandIn is
''' opened on. Each test writes a config 配置.wb there through Serve and seeds an update folder under
''' the test host's startup path, which the updater treats as its install folder. RunUpdater shows
''' the form and pumps messages until Label1 reaches an expected status. The constructor clears any
''' update folder left from an earlier test. Dispose removes every file and folder the tests create
''' in the install folder, so the next test starts from the same state.
''' </summary>
Public Class UpdaterTests
    Implements IDisposable

    ''' <summary>
    ''' The GUID suffix gives each test its own served folder.
    ''' </summary>
    ReadOnly served As String = Path.Combine(Path.GetTempPath(), "served-" & Guid.NewGuid().ToString("N"))
    ReadOnly install As String = Application.StartupPath
    ReadOnly update As String = Path.Combine(Application.StartupPath, "update")

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(served, "sub"))
        ' Removes any saved config or resume state so the updater starts with nothing local.
        If Directory.Exists(update) Then Directory.Delete(update, True)
        StandIn.Open(served)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' StandIn is opened again here because DamagedConfigOrNoServerStopsTheUpdate closes it.
        StandIn.Open(served)
        Directory.Delete(served, True)
        ' The updater works on the folder of the running program, here the test host's.
        If Directory.Exists(update) Then Directory.Delete(update, True)
        If Directory.Exists(Path.Combine(install, "sub")) Then Directory.Delete(Path.Combine(install, "sub"), True)
        For Each f In {"a.txt", "b.txt"}
            File.Delete(Path.Combine(install, f))
        Next
    End Sub

    Private Sub Serve(ParamArray lines As String())
        ' The first line is the version. Each other line is a directory, a file name and a value
        ' joined with &, as in "mr&a.txt&111".
        File.WriteAllText(Path.Combine(served, "配置.wb"), String.Join(vbCrLf, lines))
    End Sub

    ' Runs the updater window until its status settles and returns it.
    Private Function RunUpdater(ParamArray ends As String()) As 在线升级.Form1
        Dim f As New 在线升级.Form1()
        f.Show()
        Dim until = Now.AddSeconds(30)
        ' The loop ends when Label1 starts with any given prefix, or after 30 seconds. On a
        ' timeout the form is still returned, and the caller's asserts report the failure.
        Do While Not ends.Any(Function(e) f.Label1.Text.StartsWith(e)) AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return f
    End Function

    <Fact>
    Public Sub UpdateDownloadsOnlyChangedFilesAndCopiesThemIntoPlace()
        Serve("v2.1", "mr&a.txt&111", "mr&b.txt&222", "\sub\&c.txt&333")
        File.WriteAllText(Path.Combine(served, "a.txt"), "new a")
        File.WriteAllText(Path.Combine(served, "b.txt"), "new b")
        File.WriteAllText(Path.Combine(served, "sub", "c.txt"), "new c")
        Directory.CreateDirectory(update)
        ' Locally a.txt is 111, matching the served value, so it is kept as "old a". b.txt changes
        ' from 200 to 222 and sub\c.txt is new, so only those two are copied.
        File.WriteAllText(Path.Combine(update, "配置.wb"), "v2.0" & vbCrLf & "mr&a.txt&111" & vbCrLf & "mr&b.txt&200")
        File.WriteAllText(Path.Combine(install, "a.txt"), "old a")

        ' The error prefixes end the wait as soon as a failure appears, instead of after the full
        ' timeout.
        Dim f = RunUpdater("升级完毕", "连接", "文件下载出错", "覆盖文件出错")
        Assert.Equal("升级完毕", f.Label1.Text)
        Assert.Equal(f.ProgressBar1.Maximum, f.ProgressBar1.Value)
        Assert.Equal("old a", File.ReadAllText(Path.Combine(install, "a.txt")))
        Assert.Equal("new b", File.ReadAllText(Path.Combine(install, "b.txt")))
        Assert.Equal("new c", File.ReadAllText(Path.Combine(install, "sub", "c.txt")))
        f.Close()

        ' The title must show v2.1, so the first run must have recorded the served version as
        ' current.
        Dim again = RunUpdater("升级完毕")
        Assert.Equal("您现有的版本：v2.1", again.Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub InterruptedUpdateGoesOnFromTheSavedIndex()
        Directory.CreateDirectory(update)
        File.WriteAllText(Path.Combine(update, "fwq.wb"), "v3.0" & vbCrLf & "mr&a.txt&1" & vbCrLf & "mr&b.txt&2")
        ' With the saved index 2 and 1.wb already present, a.txt comes from 1.wb and only b.txt is
        ' downloaded. The resume file must be deleted once the update finishes.
        File.WriteAllText(Path.Combine(update, "断点续传.wb"), "2")
        File.WriteAllText(Path.Combine(update, "1.wb"), "fetched before")
        File.WriteAllText(Path.Combine(served, "a.txt"), "must not be fetched")
        File.WriteAllText(Path.Combine(served, "b.txt"), "fetched now")

        Dim f = RunUpdater("升级完毕", "连接", "文件下载出错", "覆盖文件出错")
        Assert.Equal("升级完毕", f.Label1.Text)
        Assert.Equal("fetched before", File.ReadAllText(Path.Combine(install, "a.txt")))
        Assert.Equal("fetched now", File.ReadAllText(Path.Combine(install, "b.txt")))
        Assert.False(File.Exists(Path.Combine(update, "断点续传.wb")))
        f.Close()
    End Sub

    <Fact>
    Public Sub DamagedConfigOrNoServerStopsTheUpdate()
        ' This file line has two fields instead of three, which must stop the update.
        Serve("v2.1", "mr&a.txt")
        Dim f = RunUpdater("抱歉", "连接")
        Assert.Equal("抱歉，服务器数据已被破坏，已经停止升级，请改日再试。", f.Label1.Text)
        f.Close()

        StandIn.Close()
        ' The first run leaves an update folder, so deleting it makes the second run start fresh
        ' against the closed StandIn.
        Directory.Delete(update, True)
        f = RunUpdater("抱歉", "连接")
        Assert.StartsWith("连接服务器出错", f.Label1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ConfigEditorAddsLinesAndSavesThem()
        Dim f = RunUpdater("连接")
        f.TextBox1.Text = "v4.0"
        f.TextBox2.Text = "mr"
        f.TextBox3.Text = served
        f.TextBox4.Text = "9"
        File.WriteAllText(Path.Combine(served, "x.dll"), "")
        ' Button3 adds one line for each file in the TextBox3 folder, and Button1 adds TextBox3 as
        ' a single name. Both use TextBox2 and TextBox4 and append to TextBox1 after the version.
        f.Button3.PerformClick()
        f.TextBox3.Text = "one.exe"
        f.Button1.PerformClick()
        Assert.Equal("v4.0" & vbCrLf & "mr&x.dll&9" & vbCrLf & "mr&one.exe&9", f.TextBox1.Text)
        Dim saved = Environment.CurrentDirectory
        ' Button2 saves 配置.wb in the current directory, so that directory points at served and is
        ' restored in Finally even if the assert fails.
        Environment.CurrentDirectory = served
        Try
            f.Button2.PerformClick()
            Assert.Equal(f.TextBox1.Text, File.ReadAllText(Path.Combine(served, "配置.wb")))
        Finally
            Environment.CurrentDirectory = saved
        End Try
        f.Close()
    End Sub

End Class
