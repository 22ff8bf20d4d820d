' Runs the main window's startup and its page switching for a toolbox whose work is done by adb
' commands sent to the serial selected in ConnDevice. Main_Load checks that the adb files are
' present, sizes and places the window, fills ConnDevice from the "adb devices" output, opens the
' saved start page, applies the saved theme and starts worker threads. Changing tabs calls
' CheckConnection and then starts threads that query the device through SC and write straight into
' that page's labels. GetDeviceData runs one load at a time under a lock, while ReadAct and
' GetBatInfo keep polling until their tab is left.
Option Compare Text
Imports System.IO
Imports System.Drawing.Imaging
Imports MaterialSkin
Imports System.Threading
Imports System.Text.RegularExpressions
Imports System.Media
Imports 搞机工具箱.RunCmd
Imports MaterialSkin.Controls
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class Main
    Inherits MaterialForm
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "主界面加载【百分百开屏】"
    ''' <summary>
    ''' Startup sequence: place and check the window, list the devices, then start the page, CPU and
    ''' theme work, with TimerDiag switched on last.
    ''' </summary>
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Const f As Double = 0.3 '你可以修改这里的0.3增大宽度位置

        Const g As Double = 0.25 '这里修改0.25增大高度位置

        Dim a As Integer = Screen.PrimaryScreen().Bounds.Width

        Dim b As Integer = Screen.PrimaryScreen().Bounds.Height
        ' For a 1920x1080 primary screen the window's top-left corner goes to (576, 270).
        Location = New Point(CInt(a * f), CInt(b * g))
        ' Dir looks in the current directory and returns an empty string when a file is not there;
        ' Or evaluates all four checks, and End closes the process once the dialog returns.
        If Dir("AdbWinApi.dll") = "" Or Dir("adb.exe") = "" Or Dir("AdbWinUsbApi.dll") = "" Or Dir("Connector.cmd") = "" Then
            Msgbox2(Me, "无法启动", "运行组件缺失！请完整解压后再运行！", "退出软件", False, "取消")
            End
        End If
        TabPage1.BackColor = Color.WhiteSmoke
        TabPage2.BackColor = Color.WhiteSmoke
        TabPage3.BackColor = Color.WhiteSmoke
        TabPage4.BackColor = Color.WhiteSmoke
        TabPage5.BackColor = Color.WhiteSmoke
        TabPage6.BackColor = Color.WhiteSmoke
        TabPage7.BackColor = Color.WhiteSmoke
        TabPage8.BackColor = Color.WhiteSmoke
        TabPage9.BackColor = Color.WhiteSmoke
        TabPage10.BackColor = Color.WhiteSmoke
        ' windowWidth is read again by the Activated handler, which resets the window to this width
        ' every time the form is activated.
        windowWidth = 960
        Me.Height = 580
        Me.Width = windowWidth
        Opacity = opa
        Call CheckConnection(Me)


        '设置局域网调试按钮名称
        If ConnDevice.Text.Contains(":") Or ConnDevice.Text.Contains("tcp") Then
            LANDebug.Text = "断开"
        Else
            LANDebug.Text = "网络调试"
        End If

        Dim Infos As String
        Dim CDinfo As String
        Dim CDdevices As String()
        Infos = SC("adb devices")
        ' Each line's state (device, unauthorized, offline) is cut from its tab to the line end.
        ' What remains is each serial followed by a tab.
        Infos = Replace(Infos, "List of devices attached", "")
        ' For "emulator-5554", tab, "device", CRLF, "abc123", tab, "unauthorized", CRLF, this step
        ' and the next leave "emulator-5554", tab, "abc123", tab.
        Infos = Regex.Replace(Infos, "\t[^\r\n]*", vbTab)
        Infos = Replace(Infos, vbCrLf, "")

        Dim p = Split(Infos, vbTab)
        Dim u As Integer = UBound(p)

        CDinfo = Infos.TrimEnd(vbTab)
        ' The limit u is one less than the number of tab-separated pieces, which is the number of
        ' serials; the final tab is trimmed first, so no entry keeps it. For "A" tab "B" tab, p has
        ' 3 items, u is 2 and the entries are A and B.
        CDdevices = Split(CDinfo, vbTab, u)

        ' Binding the array makes ConnDevice.Text the selected serial, and every "adb -s" command
        ' in this class is built from that text.
        ConnDevice.DataSource = CDdevices


        defPage = My.Settings.StartPageIndex '读取默认页面
        DSPI.StartIndex = defPage
        MaterialTabControl1.SelectedIndex = defPage '设定默认页面
        ' Setting SelectedIndex to the value it already holds raises no SelectedIndexChanged, so
        ' when the start page is 0 its device load is started here by hand.
        If defPage = 0 Then
            t = New Thread(AddressOf GetDeviceData)
            t.Start()
        End If

        ' IsBackground lets the process exit while this refresher is still running.
        Dim CpuFresh As New Thread(AddressOf CpuFresher) With {.IsBackground = True}
        CpuFresh.Start()
        FreshSpeedText.Text = freshSpeed


        '加载主题
        Select Case My.Settings.DThemeNum
            ' DThemeNum values from 1 to 5 each set a colour scheme and a matching CPU-info
            ' colour; any other value leaves the current scheme unchanged.
            Case 1

                SkinManager.ColorScheme = New ColorScheme(Primary.BlueGrey800, Primary.BlueGrey900, Primary.BlueGrey200, Accent.LightBlue200, TextShade.WHITE)
                Me.Invalidate()
                '代码加载CPU信息
                ChangeCpuInfoColor(39, 50, 55)
            Case 2

                SkinManager.ColorScheme = New ColorScheme(Primary.Teal700, Primary.Teal800, Primary.Teal200, Accent.DeepOrange200, TextShade.WHITE)
                Me.Invalidate()
                '代码加载CPU信息
                ChangeCpuInfoColor(0, 121, 107)

            Case 3

                SkinManager.ColorScheme = New ColorScheme(Primary.Indigo500, Primary.Indigo700, Primary.Indigo200, Accent.Pink200, TextShade.WHITE)
                Me.Invalidate()
                '代码加载CPU信息
                ChangeCpuInfoColor(62, 81, 180)

            Case 4

                ' RGB puts red in the low byte, so RGB(64, 78, 231) is &HE74E40. Read as &HRRGGBB,
                ' the form of the Primary values above, that is red 231, green 78, blue 64, close
                ' to the 231, 79, 64 passed below.
                SkinManager.ColorScheme = New ColorScheme(RGB(64, 78, 231), RGB(35, 27, 228), RGB(200, 203, 239), RGB(35, 155, 37), TextShade.WHITE)
                Me.Invalidate()
                '代码加载CPU信息
                ChangeCpuInfoColor(231, 79, 64)

            Case 5

                SkinManager.ColorScheme = New ColorScheme(RGB(166, 152, 1), RGB(142, 129, 0), RGB(224, 185, 221), RGB(34, 87, 254), TextShade.WHITE)
                Me.Invalidate()
                '代码加载CPU信息
                ChangeCpuInfoColor(1, 152, 165)

        End Select
        TimerDiag.Enabled = True

    End Sub
    ''' <summary>
    ''' Fills the device-info labels from a series of queries to the selected serial. Each uncertain
    ''' field has its own Try, so one failed query shows N/A for that field only and the rest still
    ''' load.
    ''' </summary>
    Sub GetDeviceData()
        ' One load at a time: a load started while another runs (page 0 chosen again, another
        ' device chosen, the list refreshed) waits for it, so the labels end with the last one's
        ' facts. cpu is this load's own array, not a field.
        SyncLock Me
            Dim cpu() As String
            '设置局域网调试按钮名称
            If ConnDevice.Text.Contains(":") Or ConnDevice.Text.Contains("tcp") Then
                LANDebug.Text = "断开"
            Else
                LANDebug.Text = "网络调试"
            End If


            '基础参数
            brandlabel.Text = "品牌：" + SC("adb -s " + ConnDevice.Text + " shell getprop ro.product.brand")
            modelLabel.Text = "型号：" + SC("adb -s " + ConnDevice.Text + " shell getprop ro.product.model")
            odmLabel.Text = "代号：" + SC("adb -s " + ConnDevice.Text + " shell getprop ro.product.odm.name")

            Try
                Dim sdk As Object
                ' Int turns text such as "34" into a whole number; empty or non-numeric output
                ' throws and is reported as N/A.
                sdk = Int(SC("adb -s " + ConnDevice.Text + " shell getprop ro.build.version.sdk"))

                ' API levels above 33 put the --bypass-low-target-sdk-block option in over14,
                ' padded with spaces; lower levels get one space, so concatenating it always
                ' leaves a separator.
                If sdk > 33 Then
                    over14 = " --bypass-low-target-sdk-block "
                Else
                    over14 = " "
                End If

                androidLabel.Text = "系统：" + "Android " + Replace(SC("adb -s " + ConnDevice.Text + " shell getprop ro.build.version.release"), vbCrLf, " ") + "(API" & sdk & ")"

            Catch

                androidLabel.Text = "系统：N/A"

            End Try


            Dim motherboard_id As String

            motherboard_id = SC("adb -s " + ConnDevice.Text + " shell cat /sys/devices/soc0/serial_number")
            If motherboard_id = "" Then
                serialLabel.Text = "主板id：N/A"
            Else
                serialLabel.Text = "主板id：" + motherboard_id
            End If

            Try

                ' When the text has no ":" because no Hardware line was found, cpu(1) is out of
                ' range, and the catch shows the uname -m architecture under a different caption.
                cpu = Split(SC("adb -s " + ConnDevice.Text + " shell cat /proc/cpuinfo | findstr Hardware"), ":")

                socLabel.Text = "平台：" + cpu(1)
            Catch
                socLabel.Text = "系统架构：" + Replace(SC("adb -s " + ConnDevice.Text + " shell uname -m"), vbCrLf, "")
            End Try
            buildLabel.Text = "编译版本：" + Replace(SC("adb -s " + ConnDevice.Text + " shell getprop ro.build.fingerprint"), vbCrLf, " ")
            Try
                linuxLabel.Text = "内核版本：" + Replace(SC("adb -s " + ConnDevice.Text + " shell uname -r"), vbCrLf, "")
            Catch
                linuxLabel.Text = "内核版本：N/A"
            End Try
            archLabel.Text = "CPU架构：" + Replace(SC("adb -s " + ConnDevice.Text + " shell getprop ro.product.cpu.abi"), vbCrLf, "")
            Dim phDens As String
            Try
                Dim dens As String = SC("adb -s " + ConnDevice.Text + " shell wm density")
                ' An override wins over the physical value: for "Physical density: 440", CRLF,
                ' "Override density: 400", the text after the override marker gives 400.
                If dens.Contains("Override density") Then
                    phDens = Replace(Split(SC("adb -s " + ConnDevice.Text + " shell wm density"), "Override density: ")(1), vbCrLf, "")
                Else
                    phDens = Replace(Replace(SC("adb -s " + ConnDevice.Text + " shell wm density"), "Physical density: ", ""), vbCrLf, "")
                End If
            Catch
                phDens = "N/A"
            End Try
            Try
                ' Same rule for size: "Physical size: 1080x2400" alone gives "1080x2400(440dpi)"
                ' when the density read above was 440.
                Dim reso As String = SC("adb -s " + ConnDevice.Text + " shell wm size")
                If reso.Contains("Override size") Then
                    Dim value() = Split(SC("adb -s " + ConnDevice.Text + " shell wm size"), "Override size: ")
                    resoLabel.Text = "显示信息：" + Replace(value(1), vbCrLf, "") + "(" + phDens + "dpi)"
                Else
                    resoLabel.Text = "显示信息：" + Replace(Replace(SC("adb -s " + ConnDevice.Text + " shell wm size"), "Physical size: ", ""), vbCrLf, "") + "(" + phDens + "dpi)"
                End If
            Catch
                resoLabel.Text = "显示信息：N/A"
            End Try
            Try
                ' Any name containing "sda" in the block device list, such as sda or sdb's
                ' neighbour sda1, counts as UFS; everything else is labelled eMMC.
                If SC("adb -s " + ConnDevice.Text + " shell ls /dev/block").Contains("sda") Then
                    romLabel.Text = "闪存类型：UFS"
                Else
                    romLabel.Text = "闪存类型：eMMC"
                End If
            Catch
                romLabel.Text = "闪存类型：N/A"
            End Try

            Dim Time As String()
            Try
                ' /proc/uptime starts with seconds as a decimal; "12345.67 ..." rounds to 12346,
                ' which is passed to GetTime.
                Time = Split(SC("adb -s " + ConnDevice.Text + " shell cat /proc/uptime"), " ")
                startuplabel.Text = "已开机：" + GetTime(CStr(CInt(Time(0))))
            Catch
                startuplabel.Text = "已开机：N/A"
            End Try

            Try
                '获取电量,电压，温度
                Dim bat As String = CStr(CInt(SC("adb -s " + ConnDevice.Text + " shell dumpsys battery get level")))
                Dim voltageAll As String = SC("adb -s " + ConnDevice.Text + " shell dumpsys battery | findstr voltage:")
                ' With a "Max charging voltage: 5000000" line before "voltage: 4123", the split
                ' gives three pieces, so a(2) is used; 4123 / 1000 shows 4.123 V.
                Dim a() = Split(voltageAll, "voltage: ")
                Dim voltage As String
                If voltageAll.Contains("Max charging voltage:") Then
                    voltage = Replace(a(2), "voltage:", "") / 1000
                Else
                    voltage = Replace(a(1), "voltage:", "") / 1000
                End If

                ' The temperature is in tenths of a degree: " 315" becomes 31.5℃. The cpu array is
                ' reused here for the split.
                cpu = Split(SC("adb -s " + ConnDevice.Text + " shell dumpsys battery | findstr temp"), "temperature:")
                Dim temp As String = cpu(1) / 10

                batLabel.Text = "电池信息：" + bat + "%  " + voltage + "V  " + temp + "℃"

            Catch
                batLabel.Text = "电池信息：N/A"
            End Try
            ' The brand check happens once per settings file, because miSafeDebug is set to True
            ' afterwards whether or not the brand matched.
            If My.Settings.miSafeDebug = False Then
                Dim isMi = SC("adb -s " + ConnDevice.Text + " shell getprop ro.product.brand")
                If isMi.Contains("Redmi") = True Or isMi.Contains("Xiaomi") = True Or isMi.Contains("BlackShark") = True Then
                    ' TimerDiag is switched through Invoke on the UI thread, and is off only while
                    ' the notice is open.
                    Invoke(Sub() TimerDiag.Enabled = False)
                    Msgbox2(Me, "小米手机注意事项", "MIUI或HyperOS系统还需打开USB调试（安全设置），USB安装，才可使用本工具全部功能！", "知道了", False, "取消")
                    n = 3
                    Invoke(Sub() TimerDiag.Enabled = True)
                End If
                My.Settings.miSafeDebug = True
                My.Settings.Save()
            End If
        End SyncLock

    End Sub

    Private Sub Main_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Me.Height = 580
        Me.Width = windowWidth
    End Sub
#End Region
#Region "主页面分页功能函数"

    ''' <summary>
    ''' Each page index starts its own loading, mostly on new threads so the adb calls do not block
    ''' the UI. Index 8 only copies saved settings into its controls and makes no connection check.
    ''' No other index has a case.
    ''' </summary>
    Private Sub MaterialTabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MaterialTabControl1.SelectedIndexChanged
        Select Case MaterialTabControl1.SelectedIndex
            Case 0 '设备信息页面
                Call CheckConnection(Me)
                ' This flag is shared and stays off for the rest of the run, which lets the worker
                ' threads write to controls directly.
                Control.CheckForIllegalCrossThreadCalls = False
                t = New Thread(AddressOf GetDeviceData)
                t.Start()
            Case 1 'adb应用页面 
                Call CheckConnection(Me)
                Dim readActThread As New Thread(AddressOf ReadAct)
                readActThread.Start()
                ' With autoFill on, pkg is locked and ReadAct copies the foreground package into
                ' it.
                If My.Settings.autoFill = True Then
                    AutoFillPkg.Checked = True
                    pkg.Enabled = False
                Else
                    AutoFillPkg.Checked = False
                    pkg.Enabled = True
                End If
            Case 2
                Call CheckConnection(Me)
                ' Density and resolution are read on two parallel threads.
                Dim d As New Thread(Sub() GetDens())
                d.Start()
                Dim r As New Thread(Sub() GetReso())
                r.Start()
            Case 3 'apk提取

                Call CheckConnection(Me)
                Try
                    Dim sdk = Int(SC("adb -s " + ConnDevice.Text + " shell getprop ro.build.version.sdk"))
                    ' API 29 and above is Android 10 or later. The warning appears once, and if
                    ' the SDK cannot be read the failure is ignored without a message.
                    If sdk > 28 Then
                        If My.Settings.ShowAndroid10 = True Then
                            Msgbox2(Me, "警告", "检测到你的系统大于Android 10，部分功能可能不受支持，无需反馈！", "不再提示", False, "取消")
                            My.Settings.ShowAndroid10 = False
                            My.Settings.Save()
                        End If
                    End If
                Catch
                End Try
            Case 4
                Call CheckConnection(Me)
                Dim Refresh As New Thread(AddressOf GetBatInfo)
                Refresh.Start()
                Dim Refresh2 As New Thread(AddressOf GetBatSpecInfo)
                Refresh2.Start()

            Case 5
                Call CheckConnection(Me)
                Dim Refresh As New Thread(AddressOf GetFontInfo)
                Refresh.Start()
                Dim Refresh2 As New Thread(AddressOf GetAniSpeed)
                Refresh2.Start()
            Case 6 '自动化脚本

                Call CheckConnection(Me)
                n = 0
                If My.Settings.assHelp = False Then
                    Msgbox2(Me, "提示", "初次使用请观看视频教程", "去观看且不再提示", False, "取消")
                    ' The tutorial opens right after the first-use notice, and assHelp then keeps
                    ' both from appearing again.
                    JumpWeb("https://www.bilibili.com/video/BV0000000000/")
                    My.Settings.assHelp = True
                    My.Settings.Save()
                End If
                ' The script list shows the .bat files in the Script folder beside the executable.
                FileBat.Path = Application.StartupPath + "\Script"
                FileBat.Pattern = "*.bat"
                FileBat.Refresh()
                ' The script controls stay disabled until a script is chosen.
                BatScript.Enabled = False
                AutoDelay.Enabled = False
                ScriptSimu.Enabled = False
                SysSimu.Enabled = False
                SoftSimu.Enabled = False
                BtnSimu.Enabled = False
                TouchSimu.Enabled = False
                SAR.Enabled = False
                BatScript.Text = "未选择脚本"
            Case 8
                AllowDg.Checked = My.Settings.allowDowngrade
                RePathOnPhone.Text = My.Settings.pushFilePath
                ClearInput.Checked = My.Settings.clearI
                ClearOutput.Checked = My.Settings.clearO
                PushToPc.Checked = My.Settings.PushToPc
                PushToPcDel.Checked = My.Settings.PushToPcDel
            Case 7
                Call CheckConnection(Me)
                resultArea.Text = ""
                Dim checkDevice As New Thread(AddressOf SetADBPara)
                checkDevice.Start()
        End Select
    End Sub
    ''' <summary>
    ''' Writes the current mode into resultArea. In adb mode it also adds the device list for the
    ''' selected serial.
    ''' </summary>
    Sub SetADBPara()
        If CurrentMode() = "adb" Then
            ' Each SelectedText assignment inserts at the caret and moves the caret past the new
            ' text, so after the clear in the tab handler these lines append in order.
            resultArea.SelectedText = "当前模式：ADB" + vbCrLf
            resultArea.SelectedText = SC("adb -s " + ConnDevice.Text + " devices")
        Else
            resultArea.SelectedText = "当前模式：FASTBOOT" + vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Shows the font scale and the screen-off timeout, and sets the font slider to match.
    ''' </summary>
    Sub GetFontInfo()
        Dim CurrentSize As Double
        Try
            CurrentSize = SC("adb -s " + ConnDevice.Text + " shell settings get system font_scale")
            ' The slider counts steps of 0.04: a scale of 1.15 gives 28.75, which is stored as 29.
            SysFontSlider.Value = CurrentSize / 0.04
            FontInfo.Text = "当前倍数：" & CurrentSize & "x"
            FontSetInfo.Text = "设定倍数：" & CurrentSize & "x"
            ' The timeout comes back in milliseconds: 30000 is shown as 30 s.
            LockDuraNow.Text = "当前锁屏时间：" & CDbl(Replace(SC("adb -s " + ConnDevice.Text + " shell settings get system screen_off_timeout"), vbCrLf, "")) / 1000 & " s"

        Catch
            Msgbox2(Me, "ERROR", "无法获取字体大小！", "确定", False, "取消")
        End Try

    End Sub
    ''' <summary>
    ''' Reads the three animation scales. Output that will not convert, such as "null" on a device
    ''' where a scale was never set, sends all three labels to "not set".
    ''' </summary>
    Sub GetAniSpeed()
        Try
            Dim Wina, Duraa, proga As Double
            Wina = Replace(SC("adb -s " + ConnDevice.Text + " -s " + ConnDevice.Text + " shell settings get global window_animation_scale"), vbCrLf, "")
            Duraa = Replace(SC("adb -s " + ConnDevice.Text + " -s " + ConnDevice.Text + " shell settings get global transition_animation_scale"), vbCrLf, "")
            proga = Replace(SC("adb -s " + ConnDevice.Text + " -s " + ConnDevice.Text + " shell settings get global animator_duration_scale"), vbCrLf, "")
            AniSpeedW.Text = "窗口：" & Wina & "x"
            AniSpeedD.Text = "过渡：" & Duraa & "x"
            AniSpeedP.Text = "程序：" & proga & "x"
            ' The same 0.04 steps as the font slider: 1.0 gives 25, and 0.5 gives 12.5, which
            ' rounds to even as 12.
            WinAnmiSlider.Value = Wina / 0.04
            DuraAnmiSlider.Value = Duraa / 0.04
            ProgAnmiSlider.Value = proga / 0.04
        Catch
            AniSpeedW.Text = "窗口：未设置"
            AniSpeedD.Text = "过渡：未设置"
            AniSpeedP.Text = "程序：未设置"
        End Try
    End Sub

    ''' <summary>
    ''' Polls the foreground package and activity once a second for as long as tab 1 stays selected.
    ''' </summary>
    Sub ReadAct()
        Dim readTime As Integer = 0
        Do
            Thread.Sleep(1000)

            pkg2.Text = GetPkg(True, ConnDevice.Text)
            act.Text = GetPkg(False, ConnDevice.Text)

            If AutoFillPkg.Checked = True Then
                pkg.Text = pkg2.Text
            End If
            ' The counter is reset and then raised to 1 on each pass, so the loop condition stays
            ' true; only leaving tab 1 ends the loop, through Exit Do.
            readTime = 0

            '读取时间设定

            If MaterialTabControl1.SelectedIndex = 1 Then
                readTime = readTime + 1
            Else
                Exit Do
            End If
        Loop While readTime <= 1
    End Sub
    ''' <summary>
    ''' Re-reads the full battery dump every two seconds while tab 4 is selected, using the same
    ''' reset-and-count pattern as ReadAct.
    ''' </summary>
    Sub GetBatInfo()
        Dim readTime As Integer = 0
        Do

            BatReadInfo.Text = SC("adb -s " + ConnDevice.Text + " shell dumpsys battery")
            readTime = 0

            '读取时间设定
            If MaterialTabControl1.SelectedIndex = 4 Then
                Thread.Sleep(2000)
                readTime = readTime + 1
            Else
                Exit Do
            End If
        Loop While readTime <= 1

    End Sub

#End Region
End Class
