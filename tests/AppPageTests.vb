Imports System.IO.Compression
Imports System.Reflection
Imports System.Threading
Imports 搞机工具箱

' 软件管理 (page 1): foreground app, package actions, extract, app facts, install, send files,
' Google apps, block uninstall.
<Collection("App")>
Public Class AppPageTests
    ''' <summary>
    ''' A prefix for Phone.Adb that picks the device by serial and runs the rest as a shell command,
    ''' so S &amp; "am force-stop x" becomes "-s &lt;serial&gt; shell am force-stop x".
    ''' </summary>
    Private Shared ReadOnly S As String = "-s " & Phone.Serial & " shell "

    ' Page 1 with a package name typed by hand (AutoFillPkg off, or the page overwrites pkg).
    Private Shared Function Page(name As String) As Main
        Dim m = App.Main
        App.ShowPage(1)
        App.UI(Sub()
                   m.AutoFillPkg.Checked = False
                   m.pkg.Text = name
               End Sub)
        Return m
    End Function

    ''' <summary>
    ''' Returns the package's record from the phone state, or fails if the name is absent; callers
    ''' index it late-bound by field, such as "enabled", "installed" or "path".
    ''' </summary>
    Private Shared Function Pkg(name As String) As Object
        Return Phone.State()("packages")(name)
    End Function

    ''' <summary>
    ''' Gives "" while no history exists yet, so a test can compare the history before and after
    ''' even on a first run.
    ''' </summary>
    Private Shared Function History() As String
        Dim log = Path.Combine("Log", "history.txt")
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    ' The last Log\history.txt line, less its time: the operation and the package.
    Private Shared Function LastLog() As String()
        ' Splitting on both CRLF and LF handles either line ending, and Skip(1) drops only the
        ' first blank-separated token. So "<time> 启用 com.example.notes" gives {"启用",
        ' "com.example.notes"}. If the text ended with a line break, Last() would be the empty
        ' piece and the result would be empty.
        Return History().Split({vbCrLf, vbLf}, StringSplitOptions.None).Last().Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Skip(1).ToArray()
    End Function

    ' Clicks button and answers the file dialog it opens with these files, as a user typing
    ' their quoted names and pressing Open. The dialog opens in their folder: Mono's dialog
    ' otherwise starts in the last folder it saw (~/.mono/mwf_config) and, were that one gone,
    ' stops on a message box.
    Private Shared Sub Choose(button As Control, ParamArray files() As String)
        Dim dlg As FileDialog = App.Main.OpenFileDialog1
        ' Only files(0) sets the starting folder, so all the files passed should share one folder.
        dlg.InitialDirectory = Path.GetDirectoryName(files(0))
        ' Reads private fields of Mono's FileDialog and CommonDialog by reflection. Where a field
        ' of that name does not exist, GetField returns Nothing and GetValue throws.
        Dim field = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg)
        Dim form = CType(GetType(CommonDialog).GetField("form", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg), Form)
        ' Started before the click so that it is already polling, every 50 ms, when the dialog
        ' form becomes visible. IsBackground keeps it from holding the process open if the dialog
        ' never shows.
        Dim answer As New Thread(Sub()
                                     Do Until form.Visible
                                         Thread.Sleep(50)
                                     Loop
                                     ' The typing and the Open click run on the dialog form's own
                                     ' UI thread through BeginInvoke, not on this worker thread.
                                     form.BeginInvoke(Sub()
                                                          ' Each full path is quoted and the paths are joined
                                                          ' by blanks, as "a.apk" "b.apk", which is how
                                                          ' several names are typed into the field.
                                                          field("fileNameComboBox").Text = String.Join(" ", files.Select(Function(f) """" & f & """"))
                                                          field("openSaveButton").PerformClick()
                                                      End Sub)
                                 End Sub) With {.IsBackground = True}
        answer.Start()
        App.Click(button)
    End Sub

    ' Log\file.txt goes under Application.StartupPath, which in the tests is the test host's
    ' folder, not the test output folder: it gets the Log folder that the run folder has.
    Private Shared Function FileTxt() As String
        Return Path.Combine(Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Log")).FullName, "file.txt")
    End Function

    ' The files the tests choose, in the test output folder, which stays.
    Private Shared Function Folder() As String
        Return Directory.CreateDirectory("AppPageFiles").FullName
    End Function

    ' A zip the phone stand-in installs: META-INF/package.properties names the package.
    Private Shared Function Apk(dir As String, name As String, props As String) As String
        Dim p = Path.Combine(dir, name)
        ' File.Create overwrites a zip left by an earlier run, so the package holds exactly the
        ' props given now.
        Using z As New ZipArchive(File.Create(p), ZipArchiveMode.Create)
            Using w As New StreamWriter(z.CreateEntry("META-INF/package.properties").Open())
                ' Blanks become line breaks, so "package=com.example.fresh versionCode=1" is
                ' written as two key=value lines.
                w.Write(props.Replace(" ", vbLf))
            End Using
        End Using
        Return p
    End Function

    <Fact>
    Public Sub Pkg2AndActShowTheAppInFrontAndAutoFillCopiesItIntoPkg()
        Dim m = Page("")
        ' Checking the box is expected to save the autoFill setting; the asserts check it both
        ' when switching on and after switching off in Finally.
        App.UI(Sub() m.AutoFillPkg.Checked = True)
        Try
            Assert.True(Global.搞机工具箱.My.MySettings.Default.autoFill)
            ' Starting the activity makes the app the foreground app on the phone. The page picks
            ' this up without any click, so WaitFor polls until both boxes show it.
            Phone.Adb(S & "am start -n com.example.notes/.MainActivity")
            Assert.True(App.WaitFor(Function() m.pkg2.Text = "com.example.notes" AndAlso m.pkg.Text = "com.example.notes"))
            Assert.Equal("com.example.notes.MainActivity", m.act.Text.Trim())
            Assert.False(m.pkg.Enabled)
        Finally
            ' Switched back off so that later tests, which type package names by hand, don't have
            ' pkg overwritten.
            App.UI(Sub() m.AutoFillPkg.Checked = False)
            Phone.Adb(S & "am force-stop com.example.notes")
        End Try
        Assert.False(Global.搞机工具箱.My.MySettings.Default.autoFill)
    End Sub

    <Fact>
    Public Sub EnablePkgEnablesTheApp()
        Dim m = Page("com.example.notes")
        ' Disabled first so that the click has a change to make; 1 is Android's enabled state.
        Phone.Adb(S & "pm disable-user com.example.notes")
        App.Click(m.EnablePkg)
        Assert.Equal(1, Pkg("com.example.notes")("enabled"))
        Assert.Equal({"启用", "com.example.notes"}, LastLog())
    End Sub

    <Fact>
    Public Sub BanPkgDisablesTheAppAfterTheSecondConfirmation()
        ' The dialog count taken before the click, so DialogsSince(n) holds only what this click
        ' raised; App.Answer's default OK accepts the confirmation.
        Dim n = App.Dialogs.Count
        App.Click(Page("com.example.notes").BanPkg)
        Assert.Equal({"二次确认|禁用 com.example.notes ?"}, App.DialogsSince(n))
        ' 3 is Android's disabled-by-user state.
        Assert.Equal(3, Pkg("com.example.notes")("enabled"))
        Assert.Equal({"禁用", "com.example.notes"}, LastLog())
        ' Re-enabled so the later tests find the app in its usual state.
        Phone.Adb(S & "pm enable com.example.notes")
    End Sub

    <Fact>
    Public Sub WipeApkClearsTheAppAndStopsIt()
        Dim m = Page("com.example.notes")
        Phone.Adb(S & "am start -n com.example.notes/.MainActivity")
        App.Click(m.WipeApk)
        Assert.False(Phone.State()("running").ContainsKey("com.example.notes"))
        Assert.True(Pkg("com.example.notes")("stopped"))
        Assert.Equal({"清除数据", "com.example.notes"}, LastLog())
    End Sub

    <Fact>
    Public Sub KeepDataApkUninstallsAndKeepsTheData()
        Try
            App.Click(Page("com.example.notes").KeepDataApk)
            Dim p = Pkg("com.example.notes")
            Assert.False(p("installed"))
            Assert.Null(p("path"))
            Assert.Equal({"卸载(保留数据)", "com.example.notes"}, LastLog())
        Finally
            ' Reset is relied on to bring the uninstalled package back for the tests that follow.
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub UniApkUninstallsAThirdPartyApp()
        Try
            App.Click(Page("com.example.notes").UniApk)
            Assert.False(Phone.State()("packages").ContainsKey("com.example.notes"))
            Assert.Equal({"卸载", "com.example.notes"}, LastLog())
        Finally
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub UniApkRemovesASystemAppForTheUserAfterThreeWarnings()
        Const name = "com.google.android.videos"
        Dim n = App.Dialogs.Count
        ' Every dialog is answered OK except the one titled 最后一次警告！, which gets Cancel; all four
        ' dialogs must still appear, and the app must end uninstalled for the user.
        App.Answer = Function(title) If(title = "最后一次警告！", DialogResult.Cancel, DialogResult.OK)
        Try
            App.Click(Page(name).UniApk)
            ' Only the title, the part before "|", of each recorded dialog is compared.
            Assert.Equal({"二次确认", "检测到 " & name & " 为系统软件！", "警告！", "最后一次警告！"},
                         App.DialogsSince(n).Select(Function(d) d.Split("|"c)(0)))
            Assert.False(Pkg(name)("installed"))
            Assert.Equal({"卸载(系统软件)", name}, LastLog())
        Finally
            ' Restores the default answer of OK for every dialog, which the other tests rely on.
            App.Answer = Function(title) DialogResult.OK
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub OpenApkBringsTheAppToFront()
        App.Click(Page("com.example.notes").OpenApk)
        Assert.Equal("com.example.notes/com.example.notes.MainActivity", Phone.State()("front"))
        Assert.Equal({"运行", "com.example.notes"}, LastLog())
        Phone.Adb(S & "am force-stop com.example.notes")
    End Sub

    <Fact>
    Public Sub FCApkForceStopsTheApp()
        Dim m = Page("com.example.notes")
        Phone.Adb(S & "am start -n com.example.notes/.MainActivity")
        App.Click(m.FCApk)
        Assert.False(Phone.State()("running").ContainsKey("com.example.notes"))
        Assert.Equal({"强制停止", "com.example.notes"}, LastLog())
    End Sub

    <Fact>
    Public Sub MouseWheelOnExtApkBringsBackASystemAppRemovedForTheUser()
        Const name = "com.google.android.videos"
        Dim m = Page(name)
        ' Removes the system app for user 0 only, keeping it on the system; this is the state the
        ' wheel action reverses.
        Phone.Adb(S & "pm uninstall -k --user 0 " & name)
        Dim n = App.Dialogs.Count
        Dim buttons As String = Nothing
        ' Records the button texts of the dialog being answered, found by its title, so that the
        ' test can check it offers the single button 确定.
        App.Answer = Function(title)
                         buttons = String.Join("/", Application.OpenForms.OfType(Of MaterialSkin.Controls.MaterialDialog)().
                             Single(Function(f) f.Text = title).Controls.OfType(Of Button)().Select(Function(b) b.Text))
                         Return DialogResult.OK
                     End Function
        Try
            ' A delta of -120 is one notch of the wheel turned down.
            App.Raise(m.ExtApk, "MouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
        Finally
            App.Answer = Function(title) DialogResult.OK
        End Try
        Assert.True(Pkg(name)("installed"))
        Assert.Equal({"完成|已重新安装系统软件 " & name}, App.DialogsSince(n))
        Assert.Equal("确定", buttons)
    End Sub

    ' Every action that checks the name first: a name the phone doesn't hold gets 不存在 and
    ' nothing runs (no history line); UniApk asks first, then finds it in neither list.
    <Fact>
    Public Sub ANameThePhoneDoesNotHoldGetsNotFoundAndNothingIsDone()
        Const name = "com.example.missing"
        Dim m = Page(name)
        Dim before = History()
        ' DialogsSince is taken afresh for each button, so each action must raise exactly that one
        ' error and nothing else.
        For Each b In {m.EnablePkg, m.BanPkg, m.WipeApk, m.KeepDataApk, m.OpenApk, m.FCApk, m.ExtApk, m.InfoApk}
            Dim n = App.Dialogs.Count
            App.Click(b)
            Assert.Equal({"ERROR|" & name & "不存在，请检查包名！"}, App.DialogsSince(n))
        Next
        Dim u = App.Dialogs.Count
        App.Click(m.UniApk)
        Assert.Equal({"二次确认|卸载 " & name & " ?", "ERROR|" & name & " 不存在！"}, App.DialogsSince(u))
        Assert.Equal(before, History())
        ' The refused extract must leave the button on its idle label.
        Assert.Equal("提取安装包", m.ExtApk.Text)
    End Sub

    <Fact>
    Public Sub ExtApkSavesTheBaseApkUnderApkExt()
        Dim m = Page("com.example.demo")
        ' The saved name is package_versionName.apk, here com.example.demo_1.2.0.apk. Deleting it
        ' first makes sure the check sees a file written by this run.
        Dim saved = Path.Combine(Application.StartupPath, "ApkExt", "com.example.demo_1.2.0.apk")
        File.Delete(saved)
        Dim n = App.Dialogs.Count
        App.Click(m.ExtApk)
        ' The extraction finishes later: done means the label is back to 提取安装包 and a dialog has
        ' appeared.
        Assert.True(App.WaitFor(Function() m.ExtApk.Text = "提取安装包" AndAlso App.DialogsSince(n).Any()))
        Assert.Equal({"完成|已保存 com.example.demo_1.2.0.apk 到ApkExt目录。"}, App.DialogsSince(n))
        ' The saved bytes must equal the file under the state's files folder at the package's
        ' recorded path.
        Assert.Equal(File.ReadAllBytes(App.State & "/files" & Pkg("com.example.demo")("path")), File.ReadAllBytes(saved))
        File.Delete(saved)
    End Sub

    <Fact>
    Public Sub InfoApkShowsTheVersionsSdksAndAbi()
        App.Click(Page("com.example.demo").InfoApk)
        ' The form is read on the UI thread; its text is one key=value pair per CRLF-separated
        ' line.
        Dim box = App.UI(Function() Global.搞机工具箱.My.MyProject.Forms.LongMsgBox)
        Try
            Assert.Equal({"versionName=1.2.0", "versionCode=3", "minSdk=24", "targetSdk=34", "primaryCpuAbi=arm64-v8a"},
                         box.LoadData.Text.Split({vbCrLf}, StringSplitOptions.None))
        Finally
            ' Closed in Finally so that an assertion failure doesn't leave the box open for later
            ' tests.
            App.UI(Sub() box.Close())
        End Try
    End Sub

    ' Failures are counted and their error text kept in Log\file.txt; AllowDg adds -r -d. Every
    ' install on API 34 carries over14, without which the phone refuses a target below 23.
    <Fact>
    Public Sub InsPkgInstallsTheChosenApksAndCountsTheFailures()
        Dim dir = Folder()
        Dim fresh = Apk(dir, "fresh.apk", "package=com.example.fresh versionCode=1")
        ' The installed com.example.demo is at versionCode 3, so this versionCode 1 apk fails as a
        ' downgrade, and bad.apk is plain text. The result is 3 tried, 1 success (fresh) and 2
        ' failures.
        Dim older = Apk(dir, "older.apk", "package=com.example.demo versionCode=1 targetSdk=22")
        Dim bad = Path.Combine(dir, "bad.apk")
        File.WriteAllText(bad, "not an apk")
        Dim log = FileTxt()
        Dim m = Page("")
        Dim n = App.Dialogs.Count
        Try
            Choose(m.InsPkg, fresh, older, bad)
            Assert.True(App.WaitFor(Function() App.DialogsSince(n).Any()))
            Assert.Equal({"本次安装 3 个软件|成功 1 个，失败 2 个"}, App.DialogsSince(n))
            Assert.True(Pkg("com.example.fresh")("installed"))
            Assert.Equal(3, Pkg("com.example.demo")("versionCode"))
            Assert.Contains("INSTALL_FAILED_VERSION_DOWNGRADE", File.ReadAllText(log))
            Assert.Contains("INSTALL_PARSE_FAILED_NOT_APK", File.ReadAllText(log))

            ' With AllowDg on, the same older apk installs: versionCode drops from 3 to 1, and
            ' targetSdk 22 is accepted.
            App.UI(Sub() m.AllowDg.Checked = True)
            n = App.Dialogs.Count
            Choose(m.InsPkg, older)
            Assert.True(App.WaitFor(Function() App.DialogsSince(n).Any()))
            Assert.Equal({"本次安装 1 个软件|成功 1 个，失败 0 个"}, App.DialogsSince(n))
            Assert.Equal(1, Pkg("com.example.demo")("versionCode"))
            Assert.Equal(22, Pkg("com.example.demo")("targetSdk"))
        Finally
            App.UI(Sub() m.AllowDg.Checked = False)
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub SedFilePushesEachChosenFileUnderPushFilePath()
        Dim dir = Folder()
        File.WriteAllText(Path.Combine(dir, "note.txt"), "hello phone")
        File.WriteAllText(Path.Combine(dir, "list.csv"), "a,b")
        ' Called only so that the Log folder under StartupPath exists before the send; the
        ' returned path is not needed.
        FileTxt()
        Dim m = Page("")
        Dim n = App.Dialogs.Count
        Try
            Choose(m.SedFile, Path.Combine(dir, "note.txt"), Path.Combine(dir, "list.csv"))
            Assert.True(App.WaitFor(Function() m.SedFile.Text = "发送文件" AndAlso App.DialogsSince(n).Any()))
            Assert.Equal({"本次发送 2 个文件|成功 2 个，失败 0 个"}, App.DialogsSince(n))
            ' The setting is joined straight to the file name, so it is expected to end with a
            ' path separator.
            Dim there = Global.搞机工具箱.My.MySettings.Default.pushFilePath
            Assert.Equal("hello phone", Phone.Adb(S & "cat " & there & "note.txt").TrimEnd())
            Assert.Equal("a,b", Phone.Adb(S & "cat " & there & "list.csv").TrimEnd())
        Finally
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub ChooseAllChecksTheGoogleBoxesAndDisableAllAndEnableAllSwitchTheirApps()
        Dim apps As New Dictionary(Of String, String) From {
            {"gsf", "com.google.android.gsf"}, {"yy", "com.google.android.music"}, {"dri", "com.google.android.apps.docs"},
            {"yx", "com.google.android.gm"}, {"bt", "com.google.android.backuptransport"}, {"map", "com.google.android.apps.maps"},
            {"duo", "com.google.android.apps.tachyon"}, {"sousuo", "com.google.android.googlequicksearchbox"},
            {"gms", "com.google.android.gms"}, {"xc", "com.google.android.apps.photos"}, {"dy", "com.google.android.videos"},
            {"ytb", "com.google.android.apps.youtube.music"}, {"chm", "com.android.chrome"}, {"gb", "com.google.android.inputmethod.latin"},
            {"bk", "com.google.android.apps.podcasts"}, {"pay", "com.google.android.apps.walletnfcrel"},
            {"one", "com.google.android.apps.subscriptions.red"}, {"store", "com.android.vending"}}
        Dim m = Page("")
        ' Each key is the name of a CheckBox somewhere on the form; Single() fails the test if a
        ' name is missing or appears twice.
        Dim boxes = apps.Keys.Select(Function(k) CType(m.Controls.Find(k, True).Single(), CheckBox)).ToArray()
        Try
            ' Checking ChooseAll must tick all 18 boxes, and the two buttons then act on all 18
            ' packages.
            App.UI(Sub() m.ChooseAll.Checked = True)
            Assert.All(boxes, Sub(b) Assert.True(b.Checked, b.Name))
            App.Click(m.DisableAll)
            Dim s = Phone.State()("packages")
            ' 3 after DisableAll and 1 after EnableAll are Android's disabled-by-user and enabled
            ' states.
            Assert.All(apps.Values, Sub(p) Assert.Equal(3, s(p)("enabled")))
            App.Click(m.EnableAll)
            s = Phone.State()("packages")
            Assert.All(apps.Values, Sub(p) Assert.Equal(1, s(p)("enabled")))
            App.UI(Sub() m.ChooseAll.Checked = False)
            Assert.All(boxes, Sub(b) Assert.False(b.Checked, b.Name))
        Finally
            App.UI(Sub() m.ChooseAll.Checked = False)
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub PhbUniApkBlocksAndThenAllowsUninstallingAThirdPartyApp()
        Dim m = Page("com.example.demo")
        Dim n = App.Dialogs.Count
        App.Click(m.PhbUniApk)
        Assert.True(Pkg("com.example.demo")("uninstall_blocked"))
        App.Click(m.PhbUniApk)
        Assert.False(Pkg("com.example.demo")("uninstall_blocked"))
        ' Each click first asks about the current state, and the default OK answer flips it, so
        ' the first click blocks and the second allows.
        Assert.Equal({"状态|com.example.demo 当前可卸载，是否禁止卸载？", "状态|com.example.demo 已被禁止卸载，是否允许？"}, App.DialogsSince(n))
    End Sub

    ' A system app, a name outside the package pattern (never sent to the phone's shell) and an
    ' SDK below the table.
    <Fact>
    Public Sub PhbUniApkRefusesSystemAppsBadNamesAndOldPhones()
        Dim m = Page("com.android.chrome")
        Dim n = App.Dialogs.Count
        App.Click(m.PhbUniApk)
        ' With this name, a command run in the shell would include a reboot; the phone mode
        ' staying "device" shows that nothing was run.
        App.UI(Sub() m.pkg.Text = "com.example.demo;reboot")
        App.Click(m.PhbUniApk)
        Assert.Equal("device", Phone.State()("mode"))
        ' The SDK is lowered to 24, the level the error text names, and restored to 34 in Finally
        ' for the other tests.
        Phone.Edit(Sub(d) d("props")("ro.build.version.sdk") = "24")
        Try
            App.UI(Sub() m.pkg.Text = "com.example.demo")
            App.Click(m.PhbUniApk)
        Finally
            Phone.Edit(Sub(d) d("props")("ro.build.version.sdk") = "34")
        End Try
        Assert.Equal({"ERROR|本功能仅适用于第三方软件！", "ERROR|com.example.demo;reboot不存在，请检查包名！",
                      "ERROR|本功能不支持安卓7.1.2以下的系统(SDK24)"}, App.DialogsSince(n))
        ' None of the three refused attempts changed the block flag.
        Assert.False(Pkg("com.example.demo")("uninstall_blocked"))
    End Sub
End Class
