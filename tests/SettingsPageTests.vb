Imports 搞机工具箱
Imports System.Drawing

' ADB终端 (page 7), 设置 (page 8) and 关于 (page 9).
<Collection("App")>
Public Class SettingsPageTests
    ''' <summary>
    ''' One shared settings instance for every test in this class: tests write its fields directly
    ''' and put the values back in their Finally blocks, since a value left behind carries into the
    ''' next test.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.搞机工具箱.My.MySettings = Global.搞机工具箱.My.MySettings.Default

    ''' <summary>
    ''' Going through page 9 first means the target page is always entered from another page, even
    ''' when it is already the one showing.
    ''' </summary>
    Private Shared Sub Enter(page As Integer)
        App.ShowPage(9)
        App.ShowPage(page)
    End Sub

    ' Types a line into the terminal and presses Enter.
    Private Shared Sub Run(line As String)
        ' The text is set on the UI thread, then only the Enter KeyDown is raised, so the terminal
        ' reacts to the key and not to the text change.
        App.UI(Sub() App.Main.commandText.Text = line)
        App.Raise(App.Main.commandText, "KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Clicks only when the box differs from the wanted state, so calling it twice does nothing and
    ''' the click handler saves the setting.
    ''' </summary>
    Private Shared Sub Switch(box As CheckBox, value As Boolean)
        If box.Checked <> value Then App.Click(box)
    End Sub

    <Fact>
    Public Sub TerminalShowsTheModeAndRunsAdbLines()
        Dim m = App.Main
        Enter(7)
        ' The terminal lists devices after it opens, so the test waits for the serial-tab-device
        ' line before checking what comes ahead of it.
        Assert.True(App.WaitFor(Function() m.resultArea.Text.Contains(Phone.Serial & vbTab & "device")))
        Assert.StartsWith("当前模式：ADB" & vbCrLf & "List of devices attached", m.resultArea.Text)
        Dim line = "adb -s " & Phone.Serial & " shell getprop ro.product.model"
        Run(line)
        ' Each run adds a [SED] block with the line as typed, then a [RTN] block with the
        ' command's output, each part ending in CRLF.
        Assert.Contains("[SED]:" & vbCrLf & line & vbCrLf & "[RTN]:" & vbCrLf & "Pixel 7" & vbCrLf, m.resultArea.Text)
    End Sub

    <Fact>
    Public Sub TerminalRefusesAnEmptyShellAndNonAdbLinesAndAsksBeforeUser0()
        Dim m = App.Main
        Dim uninstall = "adb -s " & Phone.Serial & " shell pm uninstall --user 0 com.example.notes"
        Dim installed = Function() Phone.Adb("-s " & Phone.Serial & " shell pm list packages com.example.notes").Contains("com.example.notes")
        Try
            ' Output clearing is off so the earlier text stays, which lets the unchanged-output
            ' and DoesNotContain checks compare against it.
            Settings.clearO = False
            Dim n = App.Dialogs.Count
            Dim before = m.resultArea.Text
            ' "adb shell" with nothing after it is refused with an error dialog and leaves the
            ' output untouched.
            Run("adb shell")
            Assert.Equal(before, m.resultArea.Text)
            Run("echo NOTADB")
            Assert.DoesNotContain("NOTADB", m.resultArea.Text)
            ' The default answer is OK to every dialog, and OK to the 警告 box stops the uninstall,
            ' so the package is still there.
            Run(uninstall)
            Assert.True(installed())
            ' Dialogs are logged as "title|message" in the order shown.
            Assert.Equal({"ERROR|shell后的命令为空！", "ERROR|非ADB命令！", "警告|强制卸载系统软件可导致无法开机！"}, App.DialogsSince(n))
            ' Cancel on 警告 lets the uninstall go through; all other dialogs still get OK.
            App.Answer = Function(title) If(title = "警告", DialogResult.Cancel, DialogResult.OK)
            Run(uninstall)
            Assert.False(installed())
            Assert.Contains("[SED]:" & vbCrLf & uninstall, m.resultArea.Text)
        Finally
            App.Answer = Function(title) DialogResult.OK
            ' Puts the phone back with the package installed, whatever step failed.
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub TerminalClearsInputAndOutputAsSet()
        Dim m = App.Main
        Enter(8)
        Try
            ' Switching through clicks, not by setting fields, checks that the handlers save
            ' clearI and clearO.
            Switch(m.ClearInput, True)
            Switch(m.ClearOutput, True)
            Assert.True(Settings.clearI AndAlso Settings.clearO)
            Run("adb -s " & Phone.Serial & " shell getprop ro.product.brand")
            Run("adb -s " & Phone.Serial & " shell getprop ro.product.model")
            ' With input clearing on, the box is emptied after every run.
            Assert.Equal("", m.commandText.Text)
            ' With output clearing on, the second run wipes the first, so the output starts with
            ' the model query.
            Assert.StartsWith("[SED]:" & vbCrLf & "adb -s " & Phone.Serial & " shell getprop ro.product.model", m.resultArea.Text)
            Switch(m.ClearInput, False)
            Switch(m.ClearOutput, False)
            Assert.False(Settings.clearI OrElse Settings.clearO)
            ' With both off, the typed line stays in the box and both outputs build up in the
            ' result area.
            Run("adb -s " & Phone.Serial & " shell getprop ro.product.brand")
            Assert.Equal("adb -s " & Phone.Serial & " shell getprop ro.product.brand", m.commandText.Text)
            Assert.Contains("Pixel 7", m.resultArea.Text)
            Assert.Contains("google", m.resultArea.Text)
        Finally
            Switch(m.ClearInput, False)
            Switch(m.ClearOutput, False)
        End Try
    End Sub

    <Fact>
    Public Sub SettingsPageShowsAndChangesTheSavedSettings()
        Dim m = App.Main
        Try
            ' These are set before the page is entered so the page shows them on entry.
            Settings.allowDowngrade = True
            Settings.pushFilePath = "/sdcard/Saved/"
            Settings.PushToPc = True
            Settings.PushToPcDel = True
            Enter(8)
            Assert.True(m.AllowDg.Checked AndAlso m.PushToPc.Checked AndAlso m.PushToPcDel.Checked)
            Assert.Equal("/sdcard/Saved/", m.RePathOnPhone.Text)

            App.Click(m.AllowDg)
            Assert.False(Settings.allowDowngrade)
            ' Unchecking PushToPc also unchecks and disables PushToPcDel and clears both settings.
            App.Click(m.PushToPc)
            Assert.False(Settings.PushToPc OrElse Settings.PushToPcDel OrElse m.PushToPcDel.Checked OrElse m.PushToPcDel.Enabled)
            ' Checking it again enables PushToPcDel but leaves it unchecked, so the next click
            ' checks it.
            App.Click(m.PushToPc)
            Assert.True(Settings.PushToPc AndAlso m.PushToPcDel.Enabled)
            App.Click(m.PushToPcDel)
            Assert.True(Settings.PushToPcDel)

            App.UI(Sub() m.RePathOnPhone.Text = "/sdcard/Download/")
            ' The path is only written to the settings when SavaPath is clicked, not when the text
            ' changes.
            App.Click(m.SavaPath)
            Assert.Equal("/sdcard/Download/", Settings.pushFilePath)
            ' The page saved here is the one Main_Load opens on the next start.
            App.UI(Sub() m.DSPI.SelectedItem = "控机脚本")
            App.Click(m.SaveDefPage)
            Assert.Equal(6, Settings.StartPageIndex)
        Finally
            Settings.allowDowngrade = False
            Settings.pushFilePath = "/sdcard/"
            Settings.PushToPc = False
            Settings.PushToPcDel = False
            Settings.StartPageIndex = 0
        End Try
    End Sub

    <Fact>
    Public Sub ThemeStepsThroughFiveSchemesAndIsSaved()
        Dim m = App.Main
        ' The CPU text colour expected for schemes 1 to 5, in order.
        Dim cpu = {Color.FromArgb(39, 50, 55), Color.FromArgb(0, 121, 107), Color.FromArgb(62, 81, 180), Color.FromArgb(231, 79, 64), Color.FromArgb(1, 152, 165)}
        App.Click(m.SwitchTheme)
        Dim first = Settings.DThemeNum
        For i = 0 To 5
            ' Scheme k counts on from the first one seen and wraps from 5 to 1; for first = 4 the
            ' loop expects 4, 5, 1, 2, 3, 4, so six steps cover all five and the wrap.
            Dim k = (first - 1 + i) Mod 5 + 1
            Assert.Equal(k, Settings.DThemeNum)
            ' All twelve labels cpu0Data to cpu11Data must take the scheme's colour.
            Assert.All(Enumerable.Range(0, 12), Sub(c) Assert.Equal(cpu(k - 1), m.MaterialCard3.Controls("cpu" & c & "Data").ForeColor))
            App.Click(m.SwitchTheme)
        Next
        ' Leaves the theme on scheme 3 for the tests that follow.
        Do Until Settings.DThemeNum = 3
            App.Click(m.SwitchTheme)
        Loop
    End Sub

    <Fact>
    Public Sub OpacityStepsBetween03And1AndStopsAtTheEnds()
        Dim m = App.Main
        Try
            For Each button In {m.ChangeOpaMinus, m.ChangeOpaPlus}
                ' Nine clicks take the opacity to the end of its range from any start, and after
                ' every click it stays within 0.3 to 1.0.
                For i = 1 To 9
                    App.Click(button)
                    Assert.InRange(Settings.windowOpc, 0.3, 1.0)
                    ' The form's Opacity must match the saved value to 6 decimal places.
                    Assert.Equal(Settings.windowOpc, m.Opacity, 6)
                Next
                Assert.False(button.Enabled)
                ' A step back switches the button on again, and it steps back to the end.
                Dim atEnd = Settings.windowOpc
                App.Click(If(button Is m.ChangeOpaMinus, m.ChangeOpaPlus, m.ChangeOpaMinus))
                Assert.True(button.Enabled)
                App.Click(button)
                Assert.Equal(atEnd, Settings.windowOpc)
            Next
            ' The plus pass runs last, so it ends at full opacity.
            Assert.Equal(1.0, Settings.windowOpc)
        Finally
            ' Both buttons are switched back on even if an assert failed with one of them
            ' disabled.
            App.UI(Sub()
                       m.ChangeOpaMinus.Enabled = True
                       m.ChangeOpaPlus.Enabled = True
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub CpuRefreshTimeIsSavedAndUsed()
        Dim m = App.Main
        ' The emulated phone's file system lives under App.State; the page shows this value
        ' divided by 1000, so 1111000 reads as "CPU 0: 1111".
        Dim freq = Path.Combine(App.State, "files/sys/devices/system/cpu/cpu0/cpufreq/scaling_cur_freq")
        Dim old = File.ReadAllText(freq)
        Try
            Dim before = Settings.freshCpuSpeed
            ' Cancel on 警告 refuses the 500 ms time and empties the box without saving.
            App.Answer = Function(title) If(title = "警告", DialogResult.Cancel, DialogResult.OK)
            App.UI(Sub() m.FreshSpeedText.Text = "500")
            App.Click(m.FreshSpeedBtn)
            Assert.Equal("", m.FreshSpeedText.Text)
            Assert.Equal(before, Settings.freshCpuSpeed)
            ' The box that cancelling emptied is refused when set again.
            Dim n = App.Dialogs.Count
            ' An empty box is not a number, so it is refused with an error and the setting is
            ' unchanged.
            App.Click(m.FreshSpeedBtn)
            Assert.Equal({"ERROR|刷新时间必须是数字！"}, App.DialogsSince(n))
            Assert.Equal(before, Settings.freshCpuSpeed)
            App.Answer = Function(title) DialogResult.OK
            App.UI(Sub() m.FreshSpeedText.Text = "800")
            App.Click(m.FreshSpeedBtn)
            Assert.Equal(800, Settings.freshCpuSpeed)

            App.UI(Sub() m.FreshSpeedText.Text = "3000")
            App.Click(m.FreshSpeedBtn)
            Assert.Equal(3000, Settings.freshCpuSpeed)
            ' Two changes seen one after the other are a full wait (2.7 s) apart.
            File.WriteAllText(freq, "1111000" & vbLf)
            ' Seeing the first value marks the moment of a refresh, which the next change is
            ' measured from.
            Assert.True(App.WaitFor(Function() m.cpu0Data.Text = "CPU 0: 1111"))
            Dim seen = Date.Now
            File.WriteAllText(freq, "2222000" & vbLf)
            Assert.True(App.WaitFor(Function() m.cpu0Data.Text = "CPU 0: 2222"))
            ' The range leaves room on both sides for when each change lands within the wait and
            ' for how often WaitFor polls.
            Assert.InRange((Date.Now - seen).TotalSeconds, 2.5, 4.5)
        Finally
            App.Answer = Function(title) DialogResult.OK
            File.WriteAllText(freq, old)
            ' Sets the refresh time back to 1000 through the button, so the saved setting and the
            ' running refresh both use it.
            App.UI(Sub() m.FreshSpeedText.Text = "1000")
            App.Click(m.FreshSpeedBtn)
        End Try
    End Sub

    <Fact>
    Public Sub AboutLinksOpenTheirPages()
        Dim m = App.Main
        Dim links As New Dictionary(Of Control, String) From {
            {m.Label48, "https://space.bilibili.com/10000001"}, {m.Label53, "http://www.coolapk.com/u/10000002"},
            {m.Label55, "https://www.douyin.com/user/EXAMPLE_USER_ID"}, {m.Label57, "https://www.toolbox.example/"},
            {m.Label59, "https://github.com/example-author"}, {m.Label60, "https://weibo.com/u/1000000001"},
            {m.MaterialLabel52, "https://www.xiaohongshu.com/user/profile/000000000000000000000000"}}
        For Each link In links
            ' opened.txt records every address opened, so only lines added after this click are
            ' checked.
            Dim n = Phone.Lines("opened.txt").Length
            App.Click(link.Key)
            ' Opening happens outside the click, so the test waits for the address to show up.
            Assert.True(App.WaitFor(Function() Phone.Lines("opened.txt").Skip(n).Contains(link.Value)))
        Next
    End Sub
End Class
