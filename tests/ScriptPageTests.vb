Imports 搞机工具箱

' 无级调节 (page 5) and 控机脚本 (page 6) with the step dialogs.
<Collection("App")>
Public Class ScriptPageTests
    Implements IDisposable
    ' The program keeps scripts under Application.StartupPath, which is the test host's folder here;
    ' the scripts these tests make are named t-* and taken away after each test.
    Private Shared ReadOnly Script As String = Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Script")).FullName

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test and disposes it afterwards, so every
    ''' t-* file a test left in Script is deleted before the next test; files with other names stay.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Directory.GetFiles(Script, "t-*")
            File.Delete(f)
        Next
    End Sub

    ' Enters a page from 关于, which loads nothing.
    Private Shared Sub Enter(page As Integer)
        ' Setting SelectedIndex to the page already shown changes nothing and so raises no page
        ' switch. Going through page 9 first makes the later switch a real change, so the page
        ' reloads.
        App.ShowPage(9)
        App.ShowPage(page)
    End Sub

    ' Moves a slider to value, then lets it go unless told not to.
    Private Shared Sub Slide(slider As MaterialSkin.Controls.MaterialSlider, value As Integer, Optional release As Boolean = True)
        ' Value is set on the UI thread without any user event. The two raised events then stand
        ' in for dragging and letting go. The font test shows that MouseMove only updates the
        ' shown setting, and that MouseUp alone writes it to the phone.
        App.UI(Sub() slider.Value = value)
        App.Raise(slider, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
        If release Then App.Raise(slider, "MouseUp", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
    End Sub

    Private Shared Function Setting(ns As String, key As String) As String
        Return Phone.Adb("-s " & Phone.Serial & " shell settings get " & ns & " " & key).Trim()
    End Function

    ' Writes a script into Script\, lists it again and chooses it, as the user does.
    Private Shared Sub Choose(name As String, Optional delay As Boolean = False)
        ' The file is rewritten to a bare "@echo off" header each time, so the chosen script
        ' starts empty of steps. ReFS relists Script\ so the new name exists in FileBat before it
        ' is selected. AutoDelay decides whether each later step adds a "choice /t 1" pause.
        Enter(6)
        File.WriteAllText(Path.Combine(Script, name), "@echo off" & vbCrLf)
        Dim m = App.Main
        App.Click(m.ReFS)
        App.UI(Sub()
                   m.FileBat.SelectedItem = name
                   m.AutoDelay.Checked = delay
               End Sub)
    End Sub

    ' Opens a step dialog through Main's button, fills its boxes ("TextBox1=a", a list takes the
    ' item) and presses one of its buttons.
    Private Shared Sub [Step](Of T As Form)(button As Control, press As Func(Of T, Control), ParamArray boxes As String())
        ' Single throws unless exactly one form of type T is open. Every pressed button must
        ' therefore close its dialog before the next Step, or the test must close it itself, as
        ' the refused new-script case does.
        App.Click(button)
        Dim f = App.UI(Function() Application.OpenForms.OfType(Of T)().Single())
        App.UI(Sub()
                   For Each b In boxes
                       ' Find searches nested children and takes the first match. The text after
                       ' the first "=" is the value, so "TextBox2=" yields an empty box. A
                       ' ComboBox gets the value as SelectedItem, so it must equal one of its
                       ' items exactly.
                       Dim c = f.Controls.Find(b.Split("="c)(0), True)(0)
                       If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedItem = b.Split("="c)(1) Else c.Text = b.Split("="c)(1)
                   Next
               End Sub)
        ' The selector runs on the test thread and only picks the control; the click itself is
        ' raised on the UI thread.
        App.Click(press(f))
    End Sub

    ' Runs the script's adb lines against the phone, as the .bat would.
    Private Shared Sub RunAdbLines()
        ' Splitting on CR and LF separately, with empty entries removed, turns each CRLF into one
        ' break. Only "adb " lines run, with that prefix cut off because Phone.Adb adds it back.
        ' echo, set, goto and choice lines are skipped, so a loop's body runs only once here.
        For Each line In App.UI(Function() App.Main.BatScript.Text).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            If line.StartsWith("adb ") Then Phone.Adb(line.Substring(4))
        Next
    End Sub

    Private Shared Function Pauses() As Integer
        ' Split yields one part more than there are separators. A script with three "choice /t 1 "
        ' pauses gives four parts, so the result is 3. A "choice /t 5" delay step does not match
        ' and is not counted.
        Return App.UI(Function() App.Main.BatScript.Text).Split({"choice /t 1 "}, StringSplitOptions.None).Length - 1
    End Function

    <Fact>
    Public Sub FontScaleIsReadShownAndWrittenOnRelease()
        Dim m = App.Main
        Phone.Adb("-s " & Phone.Serial & " shell settings put system font_scale 1.2")
        Phone.Adb("-s " & Phone.Serial & " shell settings put system screen_off_timeout 45000")
        Enter(5)
        Assert.True(App.WaitFor(Function() m.FontInfo.Text = "当前倍数：1.2x" AndAlso m.LockDuraNow.Text = "当前锁屏时间：45 s"))
        Assert.Equal(30, m.SysFontSlider.Value)
        Assert.Equal("设定倍数：1.2x", m.FontSetInfo.Text)
        Slide(m.SysFontSlider, 35, release:=False)
        Assert.Equal("设定倍数：1.4x", m.FontSetInfo.Text)
        Assert.Equal("1.2", Setting("system", "font_scale"))
        Slide(m.SysFontSlider, 35)
        Assert.Equal("1.4", Setting("system", "font_scale"))
        Assert.Equal("当前倍数：1.4x", m.FontInfo.Text)
    End Sub

    <Fact>
    Public Sub AnimationScalesAreShownWrittenOrUnset()
        Dim m = App.Main
        Try
            For Each kv In {"window_animation_scale 0.48", "transition_animation_scale 1.2", "animator_duration_scale 2"}
                Phone.Adb("-s " & Phone.Serial & " shell settings put global " & kv)
            Next
            Enter(5)
            Assert.True(App.WaitFor(Function() m.AniSpeedW.Text = "窗口：0.48x" AndAlso m.WinAnmiSlider.Value = 12 AndAlso m.ProgAnmiSlider.Value = 50))
            Assert.Equal({"过渡：1.2x", "程序：2x"}, {m.AniSpeedD.Text, m.AniSpeedP.Text})
            Assert.Equal(30, m.DuraAnmiSlider.Value)
            Slide(m.WinAnmiSlider, 25)
            Slide(m.DuraAnmiSlider, 10)
            Slide(m.ProgAnmiSlider, 75)
            Assert.Equal({"1", "0.4", "3"}, {Setting("global", "window_animation_scale"), Setting("global", "transition_animation_scale"), Setting("global", "animator_duration_scale")})
            Assert.Equal({"窗口：1x", "过渡：0.4x", "程序：3x"}, {m.AniSpeedW.Text, m.AniSpeedD.Text, m.AniSpeedP.Text})

            Phone.Adb("-s " & Phone.Serial & " shell settings delete global transition_animation_scale")
            Enter(5)
            Assert.True(App.WaitFor(Function() m.AniSpeedD.Text = "过渡：未设置"))
            Assert.Equal({"窗口：未设置", "程序：未设置"}, {m.AniSpeedW.Text, m.AniSpeedP.Text})
        Finally
            For Each k In {"window_animation_scale", "transition_animation_scale", "animator_duration_scale"}
                Phone.Adb("-s " & Phone.Serial & " shell settings put global " & k & " 1.0")
            Next
        End Try
    End Sub

    <Fact>
    Public Sub ScreenOffTimeIsWrittenOnlyAfterConfirming()
        Dim m = App.Main
        App.UI(Sub() m.LockScrDura.Text = "90")
        Dim before = Setting("system", "screen_off_timeout")
        Try
            App.Answer = Function(title) If(title = "二次确认", DialogResult.Cancel, DialogResult.OK)
            App.Click(m.AutoLockScreen)
            Assert.Equal(before, Setting("system", "screen_off_timeout"))
            App.Answer = Function(title) DialogResult.OK
            Dim n = App.Dialogs.Count
            App.Click(m.AutoLockScreen)
            Assert.Equal({"二次确认|修改自动锁屏时间为 90s ?"}, App.DialogsSince(n))
            Assert.Equal("90000", Setting("system", "screen_off_timeout"))
            Assert.Equal("当前锁屏时间：90 s", m.LockDuraNow.Text)
        Finally
            ' Answer is shared by every test, so it is restored even when an assertion fails.
            App.Answer = Function(title) DialogResult.OK
        End Try
    End Sub

    <Fact>
    Public Sub ScriptPageListsBatFilesAndShowsItsNoticeOnce()
        Dim m = App.Main
        File.WriteAllText(Path.Combine(Script, "t-listed.bat"), "")
        File.WriteAllText(Path.Combine(Script, "t-notes.txt"), "")
        Global.搞机工具箱.My.MySettings.Default.assHelp = False
        Dim n = App.Dialogs.Count
        Enter(6)
        Assert.Equal({"提示|初次使用请观看视频教程"}, App.DialogsSince(n))
        Assert.True(App.WaitFor(Function() Phone.Lines("opened.txt").Contains("https://www.bilibili.com/video/BV0000000000/")))
        Assert.True(Global.搞机工具箱.My.MySettings.Default.assHelp)
        Enter(6)
        Assert.Empty(App.DialogsSince(n + 1))
        Assert.Contains("t-listed.bat", m.FileBat.Items.Cast(Of String)())
        Assert.DoesNotContain("t-notes.txt", m.FileBat.Items.Cast(Of String)())
        Assert.Equal("未选择脚本", m.BatScript.Text)
        Dim editing As Control() = {m.BatScript, m.AutoDelay, m.TouchSimu, m.BtnSimu, m.SoftSimu, m.SysSimu, m.ScriptSimu, m.SAR}
        Assert.All(editing, Sub(c) Assert.False(c.Enabled))

        File.WriteAllText(Path.Combine(Script, "t-listed.bat"), "echo listed" & vbCrLf)
        App.UI(Sub() m.FileBat.SelectedItem = "t-listed.bat")
        Assert.Equal("echo listed" & vbCrLf, m.BatScript.Text)
        Assert.All(editing, Sub(c) Assert.True(c.Enabled))
    End Sub

    <Fact>
    Public Sub NewScriptWritesItsHeaderAndRefusesAnExistingName()
        Dim m = App.Main
        Enter(6)
        Dim name = "t-new" & Date.Now.Ticks
        Dim file = Path.Combine(Script, name & ".bat")
        Dim n = App.Dialogs.Count
        [Step](Of newScriptFile2Gen)(m.NewScript, Function(f) f.CreateNew, "TextBox1=" & name, "TextBox2=tester")
        Assert.Equal({"完成|已在Script目录下保存了脚本！"}, App.DialogsSince(n))
        Dim text = IO.File.ReadAllText(file)
        Assert.StartsWith("chcp 65001", text)
        Assert.Contains("echo 脚本名称[" & name & "]", text)
        Assert.Contains("echo 作者[tester]", text)
        Assert.Contains(name & ".bat", m.FileBat.Items.Cast(Of String)())
        Assert.Empty(App.UI(Function() Application.OpenForms.OfType(Of newScriptFile2Gen)().ToArray()))

        IO.File.WriteAllText(file, "kept")
        [Step](Of newScriptFile2Gen)(m.NewScript, Function(f) f.CreateNew, "TextBox1=" & name)
        Assert.Equal("kept", IO.File.ReadAllText(file))
        Assert.Empty(App.DialogsSince(n + 1))
        Dim dlg = App.UI(Function() Application.OpenForms.OfType(Of newScriptFile2Gen)().Single())
        Assert.Contains("文件已存在！", App.UI(Function() dlg.Controls.OfType(Of Label)().Select(Function(l) l.Text).ToArray()))
        App.UI(Sub() dlg.Close())

        IO.File.WriteAllText(Path.Combine(Script, "t-later" & name & ".bat"), "")
        App.Click(m.ReFS)
        Assert.Contains("t-later" & name & ".bat", m.FileBat.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub TouchStepsTapPressAndSwipeOnThePhone()
        Dim m = App.Main
        Choose("t-touch.bat", delay:=True)
        [Step](Of TouchSimuCtl)(m.TouchSimu, Function(f) f.SaveOne, "TextBox10=500", "TextBox7=800")
        [Step](Of TouchSimuCtl)(m.TouchSimu, Function(f) f.SaveOne, "OperateType=长按", "TextBox10=510", "TextBox7=810", "TextBox6=1200")
        [Step](Of TouchSimuCtl)(m.TouchSimu, Function(f) f.SaveSwipe, "TextBox1=100", "TextBox4=200", "TextBox3=300", "TextBox2=400", "TextBox5=500")
        Assert.StartsWith("@echo off" & vbCrLf & "adb -s ", m.BatScript.Text)
        Assert.Equal(3, Pauses())
        Dim n = Phone.Lines("input.log").Length
        RunAdbLines()
        Assert.Equal({"tap 500 800", "swipe 510 810 510 810 1200", "swipe 100 200 300 400 500"}, Phone.Lines("input.log").Skip(n).ToArray())

        [Step](Of TouchSimuCtl)(m.TouchSimu, Function(f) f.ShowTouch)
        Assert.Equal("1", Setting("system", "pointer_location"))
        Dim dlg = App.UI(Function() Application.OpenForms.OfType(Of TouchSimuCtl)().Single())
        App.Click(dlg.HideTouch)
        Assert.Equal("0", Setting("system", "pointer_location"))
        App.UI(Sub() dlg.Close())
    End Sub

    <Fact>
    Public Sub KeyAndRunSteps()
        Dim m = App.Main
        Choose("t-keys.bat")
        Dim keys As Func(Of keySimu2Gen, Control)() = {Function(f) f.HomeBtn, Function(f) f.BackBtn, Function(f) f.MulBtn, Function(f) f.LSBtn, Function(f) f.SCBtn, Function(f) f.MuteBtn}
        For Each key In keys
            [Step](m.BtnSimu, key)
        Next
        ' A loop count left empty is refused and adds nothing.
        Dim asked = App.Dialogs.Count, written = m.BatScript.Text
        [Step](Of runCtl2Gen)(m.ScriptSimu, Function(f) f.LoopOK, "TextBox1=i", "TextBox2=")
        Assert.Equal({"ERROR|循环次数必须是数字！"}, App.DialogsSince(asked))
        Assert.Equal(written, m.BatScript.Text)
        [Step](Of runCtl2Gen)(m.ScriptSimu, Function(f) f.LoopOK, "TextBox1=i", "TextBox2=3")
        [Step](Of runCtl2Gen)(m.ScriptSimu, Function(f) f.DelayOK, "TextBox6=5")
        Dim text = m.BatScript.Text
        Assert.Contains("set i=0" & vbCrLf & ":i" & vbCrLf & "set /a i+=1" & vbCrLf & "If %i%==4 goto  ii" & vbCrLf, text)
        Assert.Contains("goto i" & vbCrLf & ":ii" & vbCrLf & "echo 延时5秒" & vbCrLf & "choice /t 5 /d y /n >nul ", text)
        Assert.Equal(0, Pauses())
        Phone.Adb("-s " & Phone.Serial & " shell rm -f /sdcard/screen.png")
        Dim n = Phone.Lines("input.log").Length
        RunAdbLines()
        Assert.Equal({"keyevent 3", "keyevent 4", "keyevent 187", "keyevent 26", "keyevent 164"}, Phone.Lines("input.log").Skip(n).ToArray())
        Assert.Contains("/sdcard/screen.png", Phone.Adb("-s " & Phone.Serial & " shell ls /sdcard/screen.png"))
        Phone.Adb("-s " & Phone.Serial & " shell input keyevent 26")
    End Sub

    <Fact>
    Public Sub SystemAndAppSteps()
        Dim m = App.Main
        Try
            Choose("t-sys.bat", delay:=True)
            [Step](Of sysCtl2Gen)(m.SysSimu, Function(f) f.SaveOne, "TextBox1=hello")
            Assert.Equal(1, Pauses())
            For Each t In {"启动软件|com.example.demo", "启动活动|com.example.notes/.MainActivity", "强行停止|com.example.notes", "卸载软件|com.example.powerdumper"}
                [Step](Of softSimu2Gen)(m.SoftSimu, Function(f) f.SaveOne, "OperateType=" & t.Split("|"c)(0), "pkg=" & t.Split("|"c)(1))
            Next
            Assert.Equal(5, Pauses())
            Dim n = Phone.Lines("input.log").Length
            RunAdbLines()
            Assert.Equal({"text hello"}, Phone.Lines("input.log").Skip(n).ToArray())
            Dim pkgs = CType(Phone.State()("packages"), Dictionary(Of String, Object))
            Assert.False(CType(pkgs("com.example.demo"), Dictionary(Of String, Object))("stopped"))
            Assert.True(CType(pkgs("com.example.notes"), Dictionary(Of String, Object))("stopped"))
            Assert.DoesNotContain("com.example.powerdumper", Phone.Adb("-s " & Phone.Serial & " shell pm list packages"))

            ' The reboot steps name the chosen phone, so they run with a second device attached.
            Phone.Edit(Sub(d) d("serials") = New Object() {Phone.Serial, "0999OTHER"})
            Dim modes As New Dictionary(Of String, Func(Of sysCtl2Gen, Control)) From {
                {"off", Function(f) f.Button1}, {"device", Function(f) f.Button4}, {"recovery", Function(f) f.Button3}, {"fastbootd", Function(f) f.Button2}}
            For Each b In modes
                ' Choose resets t-sys.bat to its header before each button, and the mode is set
                ' back to device after each check. A second serial is listed so that each step
                ' must name the chosen phone.
                Choose("t-sys.bat")
                [Step](m.SysSimu, b.Value)
                RunAdbLines()
                Assert.Equal(b.Key, Phone.State()("mode"))
                Phone.Edit(Sub(d) d("mode") = "device")
            Next
        Finally
            Phone.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub SaveAndRunSavesTheScriptIntoTheChosenFile()
        Dim m = App.Main
        Choose("t-saved.bat")
        App.UI(Sub() m.BatScript.Text = "echo saved" & vbCrLf)
        Try
            App.Click(m.SAR)
        Catch ex As Exception When ex.GetBaseException().GetType() Is GetType(ComponentModel.Win32Exception)
            ' Mono's Process.Start cannot run a .bat (NOTES.md): here it throws "Access denied" after saving.
        End Try
        Assert.Equal("echo saved" & vbCrLf, File.ReadAllText(Path.Combine(Script, "t-saved.bat")))
    End Sub
End Class
