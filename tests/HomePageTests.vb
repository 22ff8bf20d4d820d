Imports System.Reflection
Imports System.Threading
Imports 搞机工具箱

' Steps the home-page tests share.
Friend Module HomeSteps
    ' GetDeviceData runs on threads of its own and the phone must not change under it (a label would
    ' read N/A or blank): wait until the last one started, kept in Main's field t, has ended.
    Friend Sub Settle()
        Dim f = GetType(Main).GetField("t", BindingFlags.Instance Or BindingFlags.NonPublic)
        Thread.Sleep(300)
        Assert.True(App.WaitFor(Function()
                                    Dim th = CType(f.GetValue(App.Main), Thread)
                                    Return th Is Nothing OrElse Not th.IsAlive
                                End Function))
    End Sub
End Module

' 主页 (page 0): device facts, CPU clocks, device list, reboot modes, network debugging.
<Collection("App")>
Public Class HomePageTests
    Private Shared ReadOnly Cpu As String = Path.Combine(App.State, "files", "sys", "devices", "system", "cpu")

    Private Shared Function Prop(name As String) As String
        Return CType(Phone.State()("props"), Dictionary(Of String, Object))(name).ToString()
    End Function

    Private Shared Sub SetProp(name As String, value As String)
        Phone.Edit(Sub(d) CType(d("props"), Dictionary(Of String, Object))(name) = value)
    End Sub

    ' Leaves page 0 for the settings page (which starts no thread) and comes back: the page switch
    ' checks the connection and reloads the facts. The labels are blanked first.
    Private Shared Sub ReloadPage(ParamArray labels As Control())
        App.ShowPage(8)
        App.UI(Sub()
                   For Each l In labels
                       l.Text = ""
                   Next
               End Sub)
        App.ShowPage(0)
    End Sub

    <Fact>
    Public Sub StartFillsTheDeviceFactsFromThePhone()
        Dim m = App.Main
        Assert.True(App.WaitFor(Function() m.batLabel.Text.Contains("℃")))
        Settle()
        Assert.Equal(Phone.Serial, m.ConnDevice.Text)
        Dim s = Phone.State()
        Dim k = CType(s("kernel"), Dictionary(Of String, Object))
        Dim b = CType(s("battery"), Dictionary(Of String, Object))
        Assert.Equal("品牌：" & Prop("ro.product.brand"), m.brandlabel.Text.Trim())
        Assert.Equal("型号：" & Prop("ro.product.model"), m.modelLabel.Text.Trim())
        Assert.Equal("代号：" & Prop("ro.product.odm.name"), m.odmLabel.Text.Trim())
        Assert.Equal("系统：Android 14 (API34)", m.androidLabel.Text)
        Assert.Equal("主板id：" & File.ReadAllText(Path.Combine(App.State, "files/sys/devices/soc0/serial_number")).Trim(), m.serialLabel.Text.Trim())
        Assert.Equal("平台： Google Tensor G2", m.socLabel.Text.Trim())
        Assert.Equal("编译版本：" & Prop("ro.build.fingerprint"), m.buildLabel.Text.Trim())
        Assert.Equal("内核版本：" & k("release").ToString(), m.linuxLabel.Text)
        Assert.Equal("CPU架构：arm64-v8a", m.archLabel.Text)
        Assert.Equal("显示信息：1080x2400(440dpi)", m.resoLabel.Text)
        Assert.Equal("闪存类型：UFS", m.romLabel.Text)
        Assert.Matches("^已开机：\d+天\d+时\d+分$", m.startuplabel.Text)
        Assert.Equal($"电池信息：{b("level")}%  {CInt(b("voltage")) / 1000}V  {CInt(b("temperature")) / 10}℃", m.batLabel.Text)
        Assert.Equal("device", s("mode"))
    End Sub

    ' Where /proc/cpuinfo has no Hardware line the architecture stands in for the platform; with no
    ' sda in /dev/block the flash is eMMC; an override size and density are shown, not the physical.
    ' The uptime is GetTime of /proc/uptime.
    <Fact>
    Public Sub FactsFallBackAndShowOverrides()
        Dim m = App.Main
        Try
            Dim info = Path.Combine(App.State, "files/proc/cpuinfo")
            File.WriteAllLines(info, File.ReadAllLines(info).Where(Function(l) Not l.StartsWith("Hardware")))
            For Each f In Directory.GetFiles(Path.Combine(App.State, "files/dev/block"), "sda*")
                File.Delete(f)
            Next
            Phone.Adb("-s " & Phone.Serial & " shell wm size 1000x2000")
            Phone.Adb("-s " & Phone.Serial & " shell wm density 400")
            Dim unixNow = (Date.UtcNow - New Date(1970, 1, 1)).TotalSeconds
            Phone.Edit(Sub(d) d("boot_time") = unixNow - (3 * 86400 + 3 * 3600 + 25 * 60 + 30))
            ReloadPage(m.socLabel, m.romLabel, m.resoLabel, m.startuplabel)
            Settle()
            Assert.Equal("系统架构：aarch64", m.socLabel.Text)
            Assert.Equal("闪存类型：eMMC", m.romLabel.Text)
            Assert.Equal("显示信息：1000x2000(400dpi)", m.resoLabel.Text)
            Assert.Equal("已开机：3天3时25分", m.startuplabel.Text)
        Finally
            Phone.Reset()
        End Try
    End Sub

    ' A Xiaomi phone gets the notice once, although a refresh starts GetDeviceData twice at once;
    ' TimerDiag goes on counting from 3, so the tenth-second notice follows it.
    <Fact>
    Public Sub XiaomiNoticeShowsOnceAndTheTenthSecondNoticeFollows()
        Dim m = App.Main
        Dim before = App.Dialogs.Count
        Try
            App.ShowPage(0)
            SetProp("ro.product.brand", "Xiaomi")
            Global.搞机工具箱.My.MySettings.Default.miSafeDebug = False
            App.UI(Sub() GetType(Main).GetField("n", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(m, 11))
            Global.搞机工具箱.My.MySettings.Default.showAlwaysFreeDiag = True
            App.Click(m.RefreshDevices)
            Assert.True(App.WaitFor(Function() App.DialogsSince(before).Any(Function(d) d.StartsWith("小米手机注意事项|"))))
            Settle()
            Thread.Sleep(1000)
            Assert.Contains("Xiaomi", m.brandlabel.Text)
            Assert.Single(App.DialogsSince(before).Where(Function(d) d.StartsWith("小米手机注意事项|")))
            Assert.True(Global.搞机工具箱.My.MySettings.Default.miSafeDebug)
            Assert.True(App.WaitFor(Function() Not Global.搞机工具箱.My.MySettings.Default.showAlwaysFreeDiag, 20000))
            Assert.StartsWith("本工具永久免费，谨防倒卖！|", App.DialogsSince(before).Last())
        Finally
            Global.搞机工具箱.My.MySettings.Default.showAlwaysFreeDiag = False
            Global.搞机工具箱.My.MySettings.Default.miSafeDebug = True
            SetProp("ro.product.brand", "google")
        End Try
    End Sub

    ' Each reported core shows its MHz and the others hide; a core's label opens its frequency table.
    <Fact>
    Public Sub CpuClocksFollowThePhoneAndOpenTheFrequencyTable()
        Dim m = App.Main
        Try
            App.ShowPage(0)
            Settle()
            File.WriteAllText(Path.Combine(Cpu, "cpu0/cpufreq/scaling_cur_freq"), "2048000" & vbLf)
            File.Delete(Path.Combine(Cpu, "cpu7/cpufreq/scaling_cur_freq"))
            Assert.True(App.WaitFor(Function() m.cpu0Data.Text = "CPU 0: 2048" And Not m.cpu7Data.Visible))
            Assert.True(App.UI(Function() m.cpu6Data.Visible And Not m.cpu8Data.Visible))
            App.Click(m.cpu4Data)
            Dim freqs = File.ReadAllText(Path.Combine(Cpu, "cpu4/cpufreq/scaling_available_frequencies")).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim want = "CPU 4 频率表(MHz)" & vbCrLf & vbCrLf & String.Concat(freqs.Where(Function(f) f.Trim() <> "").Select(Function(f) CInt(f) \ 1000 & vbCrLf))
            ' Default form instances belong to the thread that asks for them: read the UI thread's.
            Assert.Equal("CPU 4 频率表", App.UI(Function() Global.搞机工具箱.My.MyProject.Forms.LongMsgBox.Text))
            Assert.Equal(want, App.UI(Function() Global.搞机工具箱.My.MyProject.Forms.LongMsgBox.LoadData.Text))
        Finally
            App.UI(Sub() Global.搞机工具箱.My.MyProject.Forms.LongMsgBox.Close())
            Phone.Reset()
        End Try
    End Sub

    ' 刷新 lists the serials that adb lists, whatever their state, each whole, and an offline entry
    ' listed last hides no phone; choosing an entry reloads its facts and names its model.
    <Fact>
    Public Sub DeviceListFollowsAdbAndChoosingReloads()
        Dim m = App.Main
        Dim net = "127.0.0.2:5555"
        ' 未检测到设备 would ask until a phone is listed last: the offline entry is then dropped.
        App.Answer = Function(title)
                         If title = "未检测到设备" Then Phone.Edit(Sub(d) d("serials") = New Object() {Phone.Serial, "0123UNAUTH", net})
                         Return DialogResult.OK
                     End Function
        Try
            App.ShowPage(0)
            Phone.Edit(Sub(d)
                           d("serials") = New Object() {Phone.Serial, "0123UNAUTH", net, "0456OFFLINE"}
                           d("states") = New Dictionary(Of String, Object) From {{"0123UNAUTH", "unauthorized"}, {"0456OFFLINE", "offline"}}
                       End Sub)
            App.Click(m.RefreshDevices)
            Settle()
            Assert.Equal({Phone.Serial, "0123UNAUTH", net, "0456OFFLINE"}, App.UI(Function() m.ConnDevice.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToArray()))
            SetProp("ro.product.model", "Pixel 7 Pro")
            App.UI(Sub() m.ConnDevice.SelectedIndex = 2)
            Assert.Equal("设备信息：Pixel 7 Pro", m.ConnText.Text.Trim())
            Assert.Equal("断开", m.LANDebug.Text)
            Settle()
            Assert.Contains("Pixel 7 Pro", m.modelLabel.Text)
        Finally
            App.Answer = Function(title) DialogResult.OK
            Settle()
            Phone.Reset()
            App.Click(m.RefreshDevices)
            Settle()
        End Try
        Assert.Equal("网络调试", m.LANDebug.Text)
    End Sub

    ' Each reboot button sends its mode after 二次确认; 取消 sends nothing.
    <Fact>
    Public Sub RebootButtonsSendTheirModeAfterConfirming()
        Dim m = App.Main
        App.ShowPage(0)
        Settle()
        Dim modes = {(m.RebootBtn, "device"), (m.FBBtn, "bootloader"), (m.FBDBtn, "fastbootd"),
                     (m.RecBtn, "recovery"), (m.DownBtn, "edl"), (m.PowerBtn, "off")}
        Try
            For Each pair In modes
                Phone.Edit(Sub(d) d("boot_time") = 0)
                Dim before = App.Dialogs.Count
                App.Click(pair.Item1)
                Dim s = Phone.State()
                Assert.Equal(pair.Item2, s("mode"))
                Assert.NotEqual(0, CDbl(s("boot_time")))
                Assert.Single(App.DialogsSince(before), Function(d) d.StartsWith("二次确认|"))
                Phone.Edit(Sub(d) d("mode") = "device")
            Next
            App.Answer = Function(title) DialogResult.Cancel
            Phone.Edit(Sub(d) d("boot_time") = 0)
            For Each pair In modes
                App.Click(pair.Item1)
            Next
            Assert.Equal("device", Phone.State()("mode"))
            Assert.Equal(0, CDbl(Phone.State()("boot_time")))
        Finally
            App.Answer = Function(title) DialogResult.OK
            Phone.Reset()
        End Try
    End Sub

    ' 网络调试 switches the chosen phone to TCP, connects to its address and lists ADDRESS:5555,
    ' also with a second device attached.
    <Fact>
    Public Sub NetworkDebuggingConnectsAndListsTheAddress()
        Dim m = App.Main
        Dim before = App.Dialogs.Count
        Try
            App.ShowPage(0)
            Phone.Edit(Sub(d) d("serials") = New Object() {Phone.Serial, "0999OTHER"})
            App.Click(m.RefreshDevices)
            Settle()
            Assert.Equal(Phone.Serial, m.ConnDevice.Text)
            Assert.Equal("网络调试", m.LANDebug.Text)    ' 断开 would end the program
            App.Click(m.LANDebug)
            Dim net As String = CType(Phone.State()("net"), Dictionary(Of String, Object))("ip") & ":5555"
            Assert.True(App.WaitFor(Function() m.ConnDevice.Items.Cast(Of Object).Any(Function(x) x.ToString().Trim() = net)))
            Settle()
            Dim s = Phone.State()
            Assert.Contains(net, CType(s("serials"), IEnumerable).Cast(Of Object).Select(Function(x) x.ToString()))
            Assert.Equal(5555, s("tcpip_port"))
            Assert.Contains(App.DialogsSince(before), Function(d) d.StartsWith("连接成功！|"))
        Finally
            Settle()
            Phone.Reset()
            App.Click(m.RefreshDevices)
            Settle()
        End Try
    End Sub
End Class
