Imports 搞机工具箱

' 显示设置 (page 2): density, resolution, keys, screenshot; 系统界面 (page 3): status bar, immersive modes.
<Collection("App")>
Public Class DisplayPageTests
    ''' <summary>
    ''' Showing page 8 first makes each call switch into the given page afresh, so its entry refresh
    ''' runs.
    ''' </summary>
    Private Shared Sub Enter(page As Integer)
        App.ShowPage(8)
        App.ShowPage(page)
    End Sub

    ''' <summary>
    ''' Reads one value of the simulated phone's display state, such as an override density or size.
    ''' The tests expect Nothing once an override is reset.
    ''' </summary>
    Private Shared Function Display(key As String) As Object
        Return Phone.State()("display")(key)
    End Function

    ''' <summary>
    ''' Returns Nothing when the key is absent from that settings namespace, so a deleted key can be
    ''' checked with Assert.Null instead of throwing.
    ''' </summary>
    Private Shared Function Setting(ns As String, key As String) As Object
        Dim table As Dictionary(Of String, Object) = Phone.State()("settings")(ns)
        Return If(table.ContainsKey(key), table(key), Nothing)
    End Function

    ''' <summary>
    ''' Joins both labels with "|" so one comparison covers density and resolution. The resolution
    ''' label is trimmed of surrounding spaces.
    ''' </summary>
    Private Shared Function Labels(m As Main) As String
        Return m.DensNow.Text & "|" & m.ResoNow.Text.Trim()
    End Function

    <Fact>
    Public Sub EnteringThePageShowsTheDensityAndResolutionInEffect()
        Dim m = App.Main
        ' Density and size are set through adb before entering, so the labels must come from the
        ' phone: the smallest width is 720 × 160 / 400 = 288.
        Phone.Adb("-s " & Phone.Serial & " shell wm density 400")
        Phone.Adb("-s " & Phone.Serial & " shell wm size 720x1600")
        Try
            Enter(2)
            Assert.True(App.WaitFor(Function() Labels(m) = "显示密度(DPI)：400   最小宽度(dp)：288|分辨率：720x1600"), Labels(m))
        Finally
            ' Both resets return the display to the 440 DPI and 1080x2400 defaults that later
            ' tests expect.
            Phone.Adb("-s " & Phone.Serial & " shell wm density reset")
            Phone.Adb("-s " & Phone.Serial & " shell wm size reset")
        End Try
    End Sub

    <Fact>
    Public Sub ChangeDensSetsTheDpiOrTheDpiForATypedWidthAndRestoreResetsIt()
        Dim m = App.Main
        Enter(2)
        App.UI(Sub()
                   ' Type 0 takes the number as DPI directly. With the default 1080 px width, the
                   ' smallest width becomes 1080 × 160 / 400 = 432.
                   m.DensType.SelectedIndex = 0
                   m.DensNum.Text = "400"
               End Sub)
        App.Click(m.ChangeDens)
        Assert.Equal(400, Display("override_density"))
        Assert.True(App.WaitFor(Function() m.DensNow.Text = "显示密度(DPI)：400   最小宽度(dp)：432"), m.DensNow.Text)

        App.UI(Sub()
                   ' Type 1 takes the number as a smallest width in dp and changes the hint to DP.
                   ' The DPI is then worked out from the width.
                   m.DensType.SelectedIndex = 1
                   m.DensNum.Text = "360"
               End Sub)
        Assert.Equal("DP", m.DensNum.Hint)
        App.Click(m.ChangeDens)
        Assert.Equal(480, Display("override_density")) ' 1080 * 160 / 360
        Assert.True(App.WaitFor(Function() m.DensNow.Text = "显示密度(DPI)：480   最小宽度(dp)：360"), m.DensNow.Text)

        App.Click(m.RestoreDens)
        ' Reset returns to 440 DPI: 1080 × 160 / 440 = 392.7, shown rounded as 393.
        Assert.Null(Display("override_density"))
        Assert.True(App.WaitFor(Function() m.DensNow.Text = "显示密度(DPI)：440   最小宽度(dp)：393"), m.DensNow.Text)
    End Sub

    <Fact>
    Public Sub ChangeResoSetsTheSizeAndRestoreResetsIt()
        Dim m = App.Main
        Enter(2)
        App.UI(Sub()
                   m.ResoX.Text = "720"
                   m.ResoY.Text = "1600"
               End Sub)
        App.Click(m.ChangeReso)
        Assert.Equal("720x1600", Display("override_size"))
        ' The smallest width follows the new width: 720 * 160 / 440.
        Assert.True(App.WaitFor(Function() Labels(m) = "显示密度(DPI)：440   最小宽度(dp)：262|分辨率：720x1600"), Labels(m))

        App.Click(m.RestoreReso)
        Assert.Null(Display("override_size"))
        Assert.True(App.WaitFor(Function() Labels(m) = "显示密度(DPI)：440   最小宽度(dp)：393|分辨率：1080x2400"), Labels(m))
    End Sub

    <Fact>
    Public Sub KeyButtonsReachThePhoneAsKeyEvents()
        Dim m = App.Main
        Enter(2)
        ' The log is deleted first so that only this test's key events are counted.
        File.Delete(Path.Combine(App.State, "input.log"))
        Try
            For Each b In {m.HomeBtn, m.MulBtn, m.BackBtn, m.MuteBtn, m.VolPBtn, m.VolMBtn}
                App.Click(b)
            Next
            ' The left and right mouse buttons on LSBtn send different events, which with the six
            ' clicks makes eight entries.
            App.MouseUp(m.LSBtn, MouseButtons.Left)
            App.MouseUp(m.LSBtn, MouseButtons.Right)
            ' InputKeyevent does not wait for adb.
            Assert.True(App.WaitFor(Function() Phone.Lines("input.log").Length >= 8))
            ' The extra wait lets any late or duplicate event reach the log before the exact
            ' comparison. Sorting ordinally makes the check independent of arrival order.
            Threading.Thread.Sleep(300)
            Assert.Equal({"keyevent --longpress KEYCODE_POWER", "keyevent 164", "keyevent 187", "keyevent 24", "keyevent 25", "keyevent 26", "keyevent 3", "keyevent 4"},
                         Phone.Lines("input.log").OrderBy(Function(l) l, StringComparer.Ordinal).ToArray())
        Finally
            ' Power key events can turn the simulated screen off, so the screen is switched back
            ' on.
            Phone.Edit(Sub(d) d("screen_on") = True)
        End Try
    End Sub

    <Fact>
    Public Sub ScreenshotIsSavedOnThePhoneNamedByTheTime()
        Dim m = App.Main
        ' With PushToPc on, the PNG is pulled into Application.StartupPath, which is the test host's
        ' own folder here: that path was checked by hand with the program started from its folder.
        App.UI(Sub() m.PushToPc.Checked = False)
        Enter(2)
        Dim storage = Path.Combine(App.State, "files", "storage", "emulated", "0")
        ' Old PNGs are removed so that Single finds exactly the new screenshot.
        For Each f In Directory.GetFiles(storage, "*.png")
            File.Delete(f)
        Next
        ' The start time is taken one second early because the file name holds only whole seconds
        ' and can fall below the exact start time.
        Dim before = Date.Now.AddSeconds(-1)
        App.MouseUp(m.SCBtn, MouseButtons.Left)
        Dim shot = Directory.GetFiles(storage, "*.png").Single()
        Dim taken = Date.ParseExact(Path.GetFileNameWithoutExtension(shot), "yyyy-MM-dd_HH-mm-ss", Nothing)
        Assert.InRange(taken, before, Date.Now)
        ' The first four bytes must match the PNG signature, 89 50 4E 47.
        Assert.Equal({&H89, &H50, &H4E, &H47}, File.ReadAllBytes(shot).Take(4).Select(Function(x) CInt(x)).ToArray())
        File.Delete(shot)
    End Sub

    <Fact>
    Public Sub HideStaIcoWritesTheBlacklistTheSecondsAndTheRotationButton()
        Dim m = App.Main
        Enter(3)
        Dim boxes As CheckBox() = {m.CheckButtonZEN, m.CheckButtonBAT, m.nfc, m.CheckButtonear, m.CheckButtoncast, m.CheckButtonMOBILE,
            m.CheckButtontime, m.CheckButtonWLAN, m.CheckButtonALARM, m.CheckButtonAIR, m.CheckButtonBT, m.CheckButtonLOC, m.CheckBox1, m.CheckButtonROT}
        ' The first pass checks every box and the second checks none. All checked gives the full
        ' blacklist, while none leaves only rotate and ime, which are written in both cases.
        For Each check In {True, False}
            App.UI(Sub()
                       For Each b In boxes
                           b.Checked = check
                       Next
                   End Sub)
            App.Click(m.HideStaIco)
            Assert.Equal(If(check, "rotate,ime,volume,battery,clock,mobile,wifi,alarm_clock,nfc,headset,airplane,bluetooth,location,cast,", "rotate,ime,"),
                         Setting("secure", "icon_blacklist"))
            ' clock_seconds follows the check state, while show_rotation_suggestions is inverted
            ' and is 0 when checked.
            Assert.Equal(If(check, "1", "0"), Setting("secure", "clock_seconds"))
            Assert.Equal(If(check, "0", "1"), Setting("secure", "show_rotation_suggestions"))
        Next
    End Sub

    <Fact>
    Public Sub IconMarginAndStaIconNum2WriteOrDeleteTheirKeysAndTheBlankItemSendsNothing()
        Dim m = App.Main
        Enter(3)
        ' Each tuple gives the box, its secure setting key, the item index to choose and the value
        ' that item writes.
        For Each c In {(m.IconMargin, "sysui_rounded_content_padding", 3, "10"), (m.StaIconNum2, "sysui_qqs_count", 3, "5")}
            Dim box = c.Item1
            ' Selecting index 0 first makes the next selection a real change, even if the box
            ' already showed that item.
            App.UI(Sub() box.SelectedIndex = 0)
            App.UI(Sub() box.SelectedIndex = c.Item3)
            Assert.Equal(c.Item4, Setting("secure", c.Item2))
            ' Index 0 is the blank item, and choosing it must leave the stored value untouched.
            App.UI(Sub() box.SelectedIndex = 0)
            Assert.Equal(c.Item4, Setting("secure", c.Item2))
            ' 默认 deletes the key rather than writing a value.
            App.UI(Sub() box.SelectedIndex = box.Items.IndexOf("默认"))
            Assert.Null(Setting("secure", c.Item2))
        Next
    End Sub

    <Fact>
    Public Sub KillxWritesTheCheckUrlsTheTimeZoneAndTheNtpServer()
        Dim m = App.Main
        Enter(3)
        Dim n = App.Dialogs.Count
        App.Click(m.Killx)
        ' Exactly one dialog is shown, titled 操作完成！.
        Assert.Equal("操作完成！", App.DialogsSince(n).Single().Split("|"c)(0))
        ' Both captive portal checks must point at a generate_204 path, one over http and one over
        ' https.
        Assert.Matches("^http://\S+/generate_204$", CStr(Setting("global", "captive_portal_http_url")))
        Assert.Matches("^https://\S+/generate_204$", CStr(Setting("global", "captive_portal_https_url")))
        Assert.Equal("Asia/Shanghai", Setting("global", "time_zone"))
        Assert.Equal("ntp1.aliyun.com", Setting("global", "ntp_server"))
    End Sub

    <Fact>
    Public Sub ImmersiveModesWritePolicyControlForThePackageOrAllAndReBothClearsIt()
        Dim m = App.Main
        Enter(3)
        Try
            ' An empty package name writes the wildcard *, which applies the mode to all apps.
            ' Each button replaces the previous policy.
            App.UI(Sub() m.pkg.Text = "")
            For Each c In {(m.HideNav, "immersive.navigation=*"), (m.HideSta, "immersive.status=*"), (m.HideBoth, "immersive.full=*")}
                App.Click(c.Item1)
                Assert.Equal(c.Item2, Setting("global", "policy_control"))
            Next
            App.UI(Sub() m.pkg.Text = "com.example.demo")
            App.Click(m.HideSta)
            Assert.Equal("immersive.status=com.example.demo", Setting("global", "policy_control"))
            ' ReBoth clears the policy by writing immersive.full=null rather than deleting the
            ' key.
            App.Click(m.ReBoth)
            Assert.Equal("immersive.full=null", Setting("global", "policy_control"))
        Finally
            ' The box is emptied so that later tests do not target the demo package.
            App.UI(Sub() m.pkg.Text = "")
        End Try
    End Sub

    <Fact>
    Public Sub Android10WarningShowsOnceAboveApi28()
        ' The settings object persists across tests, so Finally leaves the warning turned off and
        ' the SDK at 34.
        Dim s = Global.搞机工具箱.My.MySettings.Default
        Try
            s.ShowAndroid10 = True
            ' API 28 is Android 9, so no warning appears and the flag stays set.
            Phone.Edit(Sub(d) d("props")("ro.build.version.sdk") = "28")
            Dim n = App.Dialogs.Count
            Enter(3)
            Assert.Empty(App.DialogsSince(n))
            Assert.True(s.ShowAndroid10)

            ' API 29 shows the warning and clears the flag, so entering a third time adds no
            ' dialog. n still counts from before the first entry.
            Phone.Edit(Sub(d) d("props")("ro.build.version.sdk") = "29")
            Enter(3)
            Assert.Equal({"警告|检测到你的系统大于Android 10，部分功能可能不受支持，无需反馈！"}, App.DialogsSince(n))
            Assert.False(s.ShowAndroid10)
            Enter(3)
            Assert.Equal(1, App.DialogsSince(n).Length)
        Finally
            s.ShowAndroid10 = False
            Phone.Edit(Sub(d) d("props")("ro.build.version.sdk") = "34")
        End Try
    End Sub
End Class
