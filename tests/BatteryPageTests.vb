Imports System.Reflection
Imports 搞机工具箱

' 电池管理 (page 4): battery dump, charge simulation, level and temperature, recording, compact window.
<Collection("App")>
Public Class BatteryPageTests
    ''' <summary>
    ''' Showing page 8 first makes each call switch into page 4 afresh instead of reselecting the
    ''' page already shown, so the page's entry work runs each time a test calls it.
    ''' </summary>
    Private Shared Sub Enter()
        App.ShowPage(8)
        App.ShowPage(4)
    End Sub

    ''' <summary>
    ''' Returns the simulated phone's table of battery values overridden with "dumpsys battery set".
    ''' After "dumpsys battery reset" or RestoreBat the tests expect it to be empty.
    ''' </summary>
    Private Shared Function BatterySet() As Dictionary(Of String, Object)
        Return Phone.State()("battery_set")
    End Function

    ''' <summary>
    ''' Runs a "dumpsys battery" subcommand against the test phone's serial, so a test can change or
    ''' reset the battery state behind the app's back.
    ''' </summary>
    Private Shared Sub BatteryAdb(args As String)
        Phone.Adb("-s " & Phone.Serial & " shell dumpsys battery " & args)
    End Sub

    ''' <summary>
    ''' Reads the recording text box on the UI thread and splits it on CRLF. RemoveEmptyEntries
    ''' keeps a trailing line break from counting as a row.
    ''' </summary>
    Private Shared Function Rows(m As Main) As String()
        Return App.UI(Function() m.batSta.Text).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Sub StopRecording(m As Main)
        ' Clicks only while the button reads 停止, that is while recording runs, so calling this in
        ' a Finally after recording has stopped does not start a new recording.
        If App.UI(Function() m.BatStaStart.Text) = "停止" Then App.Click(m.BatStaStart)
    End Sub

    <Fact>
    Public Sub PageShowsTheBatteryAndRefreshesTheDump()
        Dim m = App.Main
        ' The level is set before entering so the first dump read on entry already shows 60.
        ' Finally resets it so other tests see the default battery.
        BatteryAdb("set level 60")
        Try
            Enter()
            Assert.True(App.WaitFor(Function() m.BatSpec.Text = "电量：60%  电压：4.012V  温度：31.2℃"), m.BatSpec.Text)
            Assert.True(App.WaitFor(Function() m.BatReadInfo.Text.Contains("level: 60")))
            ' Changing the level after entry checks that the dump refreshes by itself within five
            ' seconds, without leaving the page.
            BatteryAdb("set level 42")
            Assert.True(App.WaitFor(Function() m.BatReadInfo.Text.Contains("level: 42"), 5000))
        Finally
            BatteryAdb("reset")
        End Try
    End Sub

    <Fact>
    Public Sub ChargeSwitchesSimulateOneStateAtATimeAndClearingOrRestoreBatResets()
        Dim m = App.Main
        Enter()
        Dim boxes As CheckBox() = {m.SetNoCharge, m.SetACCharge, m.SetUSBCharge, m.SetWirelessCharge}
        ' Clearing all four boxes first makes each iteration's check the only simulated state.
        App.UI(Sub() Array.ForEach(boxes, Sub(b) b.Checked = False))
        ' Pairs each box by index with the single override key and value it must leave: the
        ' no-charge box sets status to 1, and the others set ac, usb or wireless to True.
        Dim expected = {("status", "1"), ("ac", "True"), ("usb", "True"), ("wireless", "True")}
        For i = 0 To 3
            Dim box = boxes(i)
            App.UI(Sub() box.Checked = True)
            Dim bs = BatterySet()
            Assert.Equal(expected(i).Item1, bs.Keys.Single())
            Assert.Equal(expected(i).Item2, CStr(bs(expected(i).Item1)))
            ' Only the box just checked may stay checked, so checking one clears whichever box the
            ' previous iteration checked.
            Assert.Equal({box}, App.UI(Function() boxes.Where(Function(b) b.Checked).ToArray()))
        Next
        ' Unchecking the last remaining box must remove every override.
        App.UI(Sub() m.SetWirelessCharge.Checked = False)
        Assert.Empty(BatterySet())

        ' The level 5 override comes from adb rather than the UI, which shows that RestoreBat
        ' resets everything and not just what the switches set.
        BatteryAdb("set level 5")
        App.Click(m.RestoreBat)
        Assert.Empty(BatterySet())
    End Sub

    <Fact>
    Public Sub ChangeBatPerAndChangeBatVolSetLevelAndTenthsOfADegreeAfterConfirming()
        Dim m = App.Main
        Enter()
        Try
            App.UI(Sub()
                       m.BatPer.Text = "42"
                       m.BatVol.Text = "36.5"
                   End Sub)
            ' DialogsSince(n) returns only the dialogs raised after this count, each as
            ' "title|text".
            Dim n = App.Dialogs.Count
            App.Click(m.ChangeBatPer)
            App.Click(m.ChangeBatVol)
            Assert.Equal({"二次确认|修改电量为 42% ?", "二次确认|修改电池温度为 36.5℃ ?"}, App.DialogsSince(n))
            Assert.Equal(42, BatterySet()("level"))
            ' The temperature is sent in tenths of a degree, so 36.5 becomes 365.
            Assert.Equal(365, BatterySet()("temperature"))
        Finally
            BatteryAdb("reset")
        End Try
    End Sub

    <Fact>
    Public Sub CancelOrATemperatureBelowAbsoluteZeroSendsNothing()
        Dim m = App.Main
        Enter()
        BatteryAdb("reset")
        App.UI(Sub()
                   m.BatPer.Text = "10"
                   m.BatVol.Text = "20"
               End Sub)
        ' Every confirmation is cancelled, so neither button may send anything. The answer is set
        ' back to OK in Finally because other tests rely on confirmations passing.
        App.Answer = Function(title) DialogResult.Cancel
        Try
            App.Click(m.ChangeBatPer)
            App.Click(m.ChangeBatVol)
        Finally
            App.Answer = Function(title) DialogResult.OK
        End Try
        Assert.Empty(BatterySet())

        ' -300℃ is below absolute zero (-273.15℃). The confirmation is still asked, then a second
        ' dialog refuses the value and nothing is set.
        App.UI(Sub() m.BatVol.Text = "-300")
        Dim n = App.Dialogs.Count
        App.Click(m.ChangeBatVol)
        Assert.Equal({"二次确认|修改电池温度为 -300℃ ?", "?????|开尔文的棺材板压不住了！"}, App.DialogsSince(n))
        Assert.Empty(BatterySet())
    End Sub

    <Fact>
    Public Sub RecordingWritesARowPerIntervalUntilStoppedAndSaysWhenThePhoneIsGone()
        Dim m = App.Main
        BatteryAdb("reset")
        Enter()
        App.UI(Sub()
                   ' With RecordTemp off, each row has three fields: elapsed time, level and
                   ' temperature. The values 78 and 31.2 are the simulated ones after reset, and
                   ' the 1s interval gives one row per second.
                   m.RecordTemp.Checked = False
                   m.SampleBat.SelectedIndex = m.SampleBat.Items.IndexOf("1s")
               End Sub)
        Try
            App.Click(m.BatStaStart)
            Assert.Equal("停止", m.BatStaStart.Text)
            Assert.True(App.WaitFor(Function() Rows(m).Length >= 2))
            Assert.Equal({"00:00:00,78,31.2", "00:00:01,78,31.2"}, Rows(m).Take(2))

            ' Emptying the serial list makes the phone look disconnected, so the recording must
            ' then end with a row containing 设备已断开.
            Phone.Edit(Sub(d) d("serials") = New ArrayList())
            Assert.True(App.WaitFor(Function() Rows(m).Last().Contains("设备已断开")))
        Finally
            ' The serial is restored before stopping so that later tests find the phone again.
            Phone.Edit(Sub(d) d("serials") = New ArrayList From {Phone.Serial})
            StopRecording(m)
        End Try
        Assert.Equal("开始", m.BatStaStart.Text)
        ' After a 1.5 s wait, longer than one 1 s interval, the same row count shows that sampling
        ' really stopped.
        Dim count = Rows(m).Length
        Threading.Thread.Sleep(1500)
        Assert.Equal(count, Rows(m).Length)
    End Sub

    <Fact>
    Public Sub RecordTempNeedsThePowerAppAndANetworkSerial()
        Dim m = App.Main
        Enter()
        Try
            Dim n = App.Dialogs.Count
            ' The default connection is the USB serial, so checking RecordTemp asks for wireless
            ' debugging and unchecks the box again.
            App.UI(Sub() m.RecordTemp.Checked = True)
            Assert.Equal({"切换连接模式|请使用无线调试连接"}, App.DialogsSince(n))
            Assert.False(m.RecordTemp.Checked)

            ' With the power app uninstalled, only the not-installed dialog appears even though
            ' the connection is still USB, so the install check comes first.
            Phone.Edit(Sub(d) d("packages")("com.example.powerdumper")("installed") = False)
            n = App.Dialogs.Count
            App.UI(Sub() m.RecordTemp.Checked = True)
            Assert.Equal({"App未安装|请先安装《功率计》App"}, App.DialogsSince(n))
            Assert.False(m.RecordTemp.Checked)
            ' The header stays at three columns because the box never stayed checked.
            Assert.Equal("时间, 电量, 温度", m.MaterialLabel16.Text)
        Finally
            Phone.Edit(Sub(d) d("packages")("com.example.powerdumper")("installed") = True)
        End Try
    End Sub

    <Fact>
    Public Sub RecordTempStartsThePowerAppAndEveryRowGetsThePower()
        Dim m = App.Main
        BatteryAdb("reset")
        ' Network debugging set up with the cable still in: both serials are listed, and the
        ' network one is chosen.
        Phone.Edit(Sub(d)
                       d("serials") = New ArrayList From {Phone.Serial, "127.0.0.2:5555"}
                       d("tcpip_port") = 5555
                   End Sub)
        Try
            App.Click(m.RefreshDevices)
            ' Index 1 selects the network serial. Waiting for a colon in the shown text confirms
            ' the host:port entry is active before the page is entered.
            App.UI(Sub() m.ConnDevice.SelectedIndex = 1)
            Assert.True(App.WaitFor(Function() m.ConnDevice.Text.Contains(":")))
            Enter()
            App.UI(Sub()
                       m.RecordTemp.Checked = True
                       m.SampleBat.SelectedIndex = m.SampleBat.Items.IndexOf("1s")
                   End Sub)
            Assert.True(m.RecordTemp.Checked)
            Assert.Equal("时间, 电量, 温度, 功率", m.MaterialLabel16.Text)
            ' Checking the box brings the power app's main activity to the front on the phone and
            ' adds a power column to the header.
            Assert.Equal("com.example.powerdumper/com.example.powerdumper.MainActivity", Phone.State()("front"))

            App.Click(m.BatStaStart)
            ' Each row gets power as voltage times current: 4.012 × 0.42 = 1.68504, written with
            ' three decimals as 1.685.
            Assert.True(App.WaitFor(Function() Rows(m).Length >= 3))
            ' 4.012 V x 0.42 A
            Assert.Equal({"00:00:00,78,31.2,1.685", "00:00:01,78,31.2,1.685", "00:00:02,78,31.2,1.685"}, Rows(m).Take(3))
        Finally
            ' Cleanup runs in this order: stop recording, uncheck the box, remove the network
            ' serial, force-stop the power app, then refresh so that the device list holds only
            ' the USB serial again.
            StopRecording(m)
            App.UI(Sub() m.RecordTemp.Checked = False)
            Phone.Edit(Sub(d)
                           d("serials") = New ArrayList From {Phone.Serial}
                           d("tcpip_port") = 0
                       End Sub)
            Phone.Adb("-s " & Phone.Serial & " shell am force-stop com.example.powerdumper")
            App.Click(m.RefreshDevices)
        End Try
        ' After the refresh the selection must fall back to the USB serial, or later tests would
        ' run against the network entry.
        Assert.True(App.WaitFor(Function() m.ConnDevice.Text.Trim() = Phone.Serial))
    End Sub

    <Fact>
    Public Sub Label36MakesTheWindowCompactAndItStaysCompact()
        Dim m = App.Main
        Enter()
        ' Compact mode moves these two controls, so their original positions are kept for Finally
        ' to restore.
        Dim left36 = m.Label36.Left, left9 = m.MaterialCard9.Left
        Dim sides As Control() = {m.Label14, m.MaterialCard4, m.MaterialCard13, m.Label15}
        Try
            App.Click(m.Label36)
            ' Compact mode narrows the window to 450, hides the side controls and keeps
            ' MaterialCard9 visible.
            Assert.Equal(450, App.UI(Function() m.Width))
            Assert.DoesNotContain(sides, Function(c) App.UI(Function() c.Visible))
            Assert.True(App.UI(Function() m.MaterialCard9.Visible))
            ' Raising Activated checks that the window does not widen again when it regains focus.
            App.Raise(m, "Activated")
            Assert.Equal(450, App.UI(Function() m.Width))
        Finally
            App.UI(Sub()
                       ' windowWidth is non-public, so it is set to 960 through reflection along
                       ' with the width, and the hidden controls are shown again, leaving the full
                       ' layout for later tests.
                       GetType(Main).GetField("windowWidth", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(m, 960)
                       m.Width = 960
                       Array.ForEach(sides, Sub(c) c.Visible = True)
                       m.Label36.Left = left36
                       m.MaterialCard9.Left = left9
                   End Sub)
        End Try
    End Sub
End Class
