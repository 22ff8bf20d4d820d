' Handles the device-facing parts of the main form: a polling loop that shows each CPU core's
' current frequency, per-core frequency tables, battery logging, device selection and refresh over
' adb, script file loading, reboot modes and window opacity. Every device command goes through SC
' with the serial currently in ConnDevice.Text. CpuFresher reads freshSpeed, which
' FreshSpeedBtn_Click updates, and each cpuNData label it fills opens ShowFreqTable for the same
' core when clicked. BatStaStart_Click writes a first sample row with three or four columns
' depending on RecordTemp, whose handler also sets the matching header text. Option Compare Text
' makes the string = comparisons here, such as dialog results and combo box choices,
' case-insensitive.
Option Compare Text
Imports MaterialSkin
Imports System.Net.FtpWebRequest
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Threading
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.Devices
Imports Microsoft.VisualBasic.FileIO.FileSystem


Partial Public Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    Private Sub TimerDiag_Tick(sender As Object, e As EventArgs) Handles TimerDiag.Tick
        ' n is incremented on every tick, so the reminder comes up on the tick where it reaches
        ' 10. Confirming clears and saves the setting, so later runs skip it.
        n = n + 1
        If n = 10 And My.Settings.showAlwaysFreeDiag = True Then
            If Msgbox2(Me, "本工具永久免费，谨防倒卖！", "点击【我了解这是免费软件】查看官网与作者主页，且下次不再提示", "我了解这是免费软件", False, "取消") = "OK" Then
                JumpWeb("https://www.toolbox.example")
                JumpWeb("https://space.bilibili.com/10000001")
                My.Settings.showAlwaysFreeDiag = False
                My.Settings.Save()
            End If
        End If
    End Sub
    '下面的242定制
    Public Sub CpuFresher()
        ' This loop never exits, so it has to run off the UI thread or the form would freeze.
        Do While True
            ' Sleeps for 90% of the refresh period, leaving the rest for the adb round trip. For
            ' example, freshSpeed 1000 gives a 900 ms sleep.
            Thread.Sleep(freshSpeed * 0.9)
            Dim cpuArray As String()

            ' The wildcard makes cat print one line per core. Line i of the output is shown on
            ' label cpu{i}Data.
            cpuArray = Split(SC("adb -s " & ConnDevice.Text & " shell cat /sys/devices/system/cpu/cpu*/cpufreq/scaling_cur_freq"), vbCrLf)
            For i As Integer = 0 To 11
                Try
                    ' Converts kHz to MHz with CInt's rounding: "1804800" / 1000 = 1804.8, which
                    ' shows as 1805.
                    MaterialCard3.Controls("cpu" & i & "Data").Text = "CPU " & i & ": " & CInt(cpuArray(i) / 1000)
                    MaterialCard3.Controls("cpu" & i & "Data").Visible = True

                Catch
                    ' A core index past the end of the output throws on cpuArray(i), and an empty
                    ' trailing line throws on the division. Either way the label is hidden. On an
                    ' 8-core device, labels 8 to 11 end up hidden.
                    MaterialCard3.Controls("cpu" & i & "Data").Visible = False
                    buildLabel.Width = 725
                End Try
            Next
        Loop
    End Sub
    Private Sub FreshSpeedBtn_Click(sender As Object, e As EventArgs) Handles FreshSpeedBtn.Click
        ' An empty or non-numeric box, as cancelling leaves it, is refused before the comparison.
        ' Values under 1000 ms need confirmation, and cancelling clears the box and keeps the
        ' previous speed.
        If Not IsNumeric(FreshSpeedText.Text) Then
            Msgbox2(Me, "ERROR", "刷新时间必须是数字！", "确定", False, "取消")
            Return
        End If
        ' The text is converted to a number for this comparison. For example, "500" triggers the
        ' warning, while "1000" does not.
        If FreshSpeedText.Text < 1000 Then
            If Msgbox2(Me, "警告", "刷新率太高会增加额外CPU负载，影响结果准确性", "继续设置", True, "放弃") = "Cancel" Then
                FreshSpeedText.Text = ""
                Return
            End If
        End If
        My.Settings.freshCpuSpeed = FreshSpeedText.Text
        My.Settings.Save()
        ' CpuFresher picks up the new value at its next sleep; the saved setting keeps it for
        ' later runs.
        freshSpeed = FreshSpeedText.Text
        SnackBar(Me, "已设置刷新时间" & FreshSpeedText.Text & "ms", 3000)
    End Sub

    Private Sub Label58_Click_1(sender As Object, e As EventArgs)

        JumpWeb("https://space.bilibili.com/10000001")
    End Sub

    Private Sub ExtApk_MouseWheel(sender As Object, e As MouseEventArgs) Handles ExtApk.MouseWheel

    End Sub

    Private Sub WinAnmiSlider_Click(sender As Object, e As EventArgs) Handles WinAnmiSlider.Click

    End Sub

    Private Sub WinAnmiSlider_MouseMove(sender As Object, e As MouseEventArgs) Handles WinAnmiSlider.MouseMove

    End Sub

    Private Sub WinAnmiSlider_MouseUp(sender As Object, e As MouseEventArgs) Handles WinAnmiSlider.MouseUp

    End Sub

    Private Sub ChangeOpaPlus_Click(sender As Object, e As EventArgs) Handles ChangeOpaPlus.Click
        ' Each step is rounded to one decimal, so from 0.3 seven clicks reach exactly 1; the
        ' click after that clamps to 1 and disables the button.
        If opa >= 1 Then
            opa = 1
            ChangeOpaPlus.Enabled = False
        Else
            opa = Math.Round(opa + 0.1, 1)
            ChangeOpaMinus.Enabled = True
        End If
        ' Both the live Opacity and the saved setting are updated on every click, including the
        ' clamping click.
        My.Settings.windowOpc = opa
        Opacity = opa
        My.Settings.Save()
    End Sub

    Private Sub ChangeOpaMinus_Click(sender As Object, e As EventArgs) Handles ChangeOpaMinus.Click
        ' From 1, seven clicks bring the value to exactly 0.3. The eighth click clamps it to 0.3
        ' and disables the button.
        If opa <= 0.3 Then
            opa = 0.3
            ChangeOpaMinus.Enabled = False
        Else
            opa = Math.Round(opa - 0.1, 1)
            ChangeOpaPlus.Enabled = True
        End If
        My.Settings.windowOpc = opa
        Opacity = opa
        My.Settings.Save()
    End Sub

    Private Sub cpu0Data_Click(sender As Object, e As EventArgs) Handles cpu0Data.Click
        ' Each label's click passes its own core index, the same index CpuFresher used when it
        ' filled that label.
        ShowFreqTable(0)
    End Sub

    Private Sub cpu1Data_Click(sender As Object, e As EventArgs) Handles cpu1Data.Click
        ShowFreqTable(1)
    End Sub


    Private Sub cpu2Data_Click(sender As Object, e As EventArgs) Handles cpu2Data.Click
        ShowFreqTable(2)
    End Sub

    Private Sub cpu3Data_Click(sender As Object, e As EventArgs) Handles cpu3Data.Click
        ShowFreqTable(3)
    End Sub

    Private Sub cpu4Data_Click(sender As Object, e As EventArgs) Handles cpu4Data.Click
        ShowFreqTable(4)
    End Sub

    Private Sub cpu5Data_Click(sender As Object, e As EventArgs) Handles cpu5Data.Click
        ShowFreqTable(5)
    End Sub

    Private Sub cpu6Data_Click(sender As Object, e As EventArgs) Handles cpu6Data.Click
        ShowFreqTable(6)
    End Sub

    Private Sub cpu7Data_Click(sender As Object, e As EventArgs) Handles cpu7Data.Click
        ShowFreqTable(7)
    End Sub
    Private Sub cpu8Data_Click(sender As Object, e As EventArgs) Handles cpu8Data.Click
        ShowFreqTable(8)
    End Sub

    Private Sub cpu9Data_Click(sender As Object, e As EventArgs) Handles cpu9Data.Click
        ShowFreqTable(9)
    End Sub

    Private Sub cpu10Data_Click(sender As Object, e As EventArgs) Handles cpu10Data.Click
        ShowFreqTable(10)
    End Sub

    Private Sub cpu11Data_Click(sender As Object, e As EventArgs) Handles cpu11Data.Click
        ShowFreqTable(11)
    End Sub

    Private Sub TouchSimu_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub RecordTemp_CheckedChanged(sender As Object, e As EventArgs) Handles RecordTemp.CheckedChanged
        If RecordTemp.Checked Then
            ' Logging power depends on the companion app, so without it the box is unchecked again
            ' and the user is offered a link.
            If Not GetApkExist("com.example.powerdumper") Then
                If Msgbox2(Me, "App未安装", "请先安装《功率计》App", "去安装", True, "取消") = "OK" Then
                    JumpWeb("https://www.bilibili.com/video/BV1Example01")

                End If
                ' Setting Checked to False raises this handler again, and its Else branch restores
                ' the three-column header.
                RecordTemp.Checked = False
                Return
            End If
            ' A serial containing ":" is the ip:port form of a wireless connection; any other
            ' serial is refused.
            If Not ConnDevice.Text.Contains(":") Then
                Msgbox2(Me, "切换连接模式", "请使用无线调试连接", "确定", True, "取消")
                RecordTemp.Checked = False
                Return
            End If
            ' Force-stopping before starting makes the app launch fresh rather than resume an
            ' earlier instance.
            SC("adb -s " & ConnDevice.Text & " shell am force-stop com.example.powerdumper")
            SC("adb -s " & ConnDevice.Text & " shell am start -n com.example.powerdumper/.MainActivity")
            SnackBar(Me, "已启动《功率计》App，可锁屏后自动读取功率", 3000)
            ' The header columns match the row layout written by BatStaStart_Click when RecordTemp
            ' is checked.
            MaterialLabel16.Text = "时间, 电量, 温度, 功率"
        Else
            MaterialLabel16.Text = "时间, 电量, 温度"
        End If

    End Sub

    Private Sub MaterialLabel52_Click(sender As Object, e As EventArgs) Handles MaterialLabel52.Click
        JumpWeb("https://www.xiaohongshu.com/user/profile/000000000000000000000000")
    End Sub

    Private Sub cpu0Data_Click_1(sender As Object, e As EventArgs) Handles cpu0Data.Click

    End Sub

    Private Sub FBDBtn_Click(sender As Object, e As EventArgs) Handles FBDBtn.Click
        If Msgbox2(Me, "二次确认", "进入Fastbootd模式? 该功能仅对动态分区机型生效！", "确定", True, "取消") = "OK" Then
            SC("adb -s " & ConnDevice.Text & " reboot fastboot")
            SnackBar(Me, "已重启并进入Fastbootd模式", 3000)
        End If
    End Sub

    Private Sub Label57_Click(sender As Object, e As EventArgs) Handles Label57.Click
        JumpWeb("https://www.toolbox.example/")
    End Sub
    Private Sub Label59_Click(sender As Object, e As EventArgs) Handles Label59.Click
        JumpWeb("https://github.com/example-author")
    End Sub

    Private Sub Label60_Click(sender As Object, e As EventArgs) Handles Label60.Click
        JumpWeb("https://weibo.com/u/1000000001")
    End Sub
    Private Sub BatStaStart_Click(sender As Object, e As EventArgs) Handles BatStaStart.Click
        ' A choice that is not in the list leaves TimerBat's previous interval unchanged.
        Dim sample As String = SampleBat.SelectedItem.ToString
        If sample = "1s" Then
            TimerBat.Interval = 1000
        ElseIf sample = "3s" Then
            TimerBat.Interval = 3000
        ElseIf sample = "5s" Then
            TimerBat.Interval = 5000
        ElseIf sample = "10s" Then
            TimerBat.Interval = 10000
        ElseIf sample = "30s" Then
            TimerBat.Interval = 30000
        ElseIf sample = "60s" Then
            TimerBat.Interval = 60000
        End If
        ' The elapsed-time counter is reset on both start and stop, so each run's timestamps begin
        ' at zero.
        time = 0
        ' The button text doubles as the running state: "开始" means the timer is stopped.
        If BatStaStart.Text = "开始" Then
            BatStaStart.Text = "停止"
            ' The log is cleared before the first row, so each run starts with an empty record.
            batSta.Text = ""

            TimerBat.Enabled = True
            BatStaStart.Icon = My.Resources.stop_circle_outline
            Dim batnow As String = CInt(SC("adb -s " & ConnDevice.Text & " shell dumpsys battery get level"))
            Dim voltagenow As String = SC("adb -s " & ConnDevice.Text & " shell dumpsys battery | findstr voltage:")
            Dim voltageX As String()
            voltageX = Split(voltagenow, "voltage: ")
            Dim vnow As String = ""
            If voltagenow.Contains("Max charging voltage:") Then
                vnow = Replace(voltageX(2), "voltage:", "") / 1000
            Else
                vnow = Replace(voltageX(1), "voltage:", "") / 1000 '电压
            End If
            ' findstr is a Windows command, so the dumpsys output is filtered on the PC side.
            tempParts = Split(SC("adb -s " & ConnDevice.Text & " shell dumpsys battery | findstr temp"), "temperature:")
            ' dumpsys reports temperature in tenths of a degree, so " 312" after the label becomes
            ' 31.2.
            Dim tempnow As String = tempParts(1) / 10
            ' The first row is written immediately with time 00:00:00, because TimerBat's first
            ' tick only comes one interval later.
            Dim batRecord As String = "00:00:00," & batnow & "," & tempnow & vbCrLf
            If RecordTemp.Checked Then
                ' The power line reads like "P=2.35W". Stripping "P=" here and "W" below leaves
                ' "2.35" as the fourth column.
                Dim powerd As String = Replace(SC("adb -s " & ConnDevice.Text & " shell dumpsys activity com.example.powerdumper/.MainActivity power | findstr P="), "P=", "")
                batRecord = "00:00:00," & batnow & "," & tempnow & "," & Replace(powerd, "W", "")
            End If
            ' SelectedText inserts at the caret; since the box was just cleared, the row lands at
            ' the start.
            batSta.SelectedText = batRecord
        Else
            TimerBat.Enabled = False
            BatStaStart.Icon = My.Resources.play
            BatStaStart.Text = "开始"
        End If
    End Sub

    Private Sub ConnDevice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConnDevice.SelectedIndexChanged
        ' Lets GetDeviceData update controls from its own thread without a cross-thread exception.
        CheckForIllegalCrossThreadCalls = False
        ' Each selection starts a new thread, and t is overwritten with the latest one.
        t = New Thread(AddressOf GetDeviceData)
        t.Start()
        ' Serials with ":" or "tcp" are network connections, so the button offers to disconnect
        ' instead of enabling network debugging.
        If ConnDevice.Text.Contains(":") Or ConnDevice.Text.Contains("tcp") Then
            LANDebug.Text = "断开"
        Else
            LANDebug.Text = "网络调试"
        End If
        ' The model name is fetched on the UI thread, so the label updates only after adb answers.
        ConnText.Text = "设备信息：" & SC("adb -s " & ConnDevice.Text & " shell getprop ro.product.model")
    End Sub

    Private Sub RefreshDevices_Click(sender As Object, e As EventArgs) Handles RefreshDevices.Click
        CheckConnection(Me)
        ' Outside adb mode the device list is left as it was; the info refresh below still runs.
        If CurrentMode() = "adb" Then
            Dim RawDevicesList As String
            ' Strips the header, each line's state (from its tab to the line end) and all line
            ' breaks, then splits on tabs. For example, "List of devices attached\r\n
            ' SERIAL1\tdevice\r\nSERIAL2\tunauthorized\r\n" becomes "SERIAL1\tSERIAL2\t".
            RawDevicesList = Replace(Regex.Replace(Replace(SC("adb devices"), "List of devices attached", ""), "\t[^\r\n]*", vbTab), vbCrLf, "")
            Dim uboundn As Integer = UBound(Split(RawDevicesList, vbTab))
            ' The limit is the piece count minus one, the number of serials, and the trailing tab
            ' is trimmed first, so no entry keeps it. The example above gives two entries.
            Dim DevicesList() As String = Split(RawDevicesList.TrimEnd(vbTab), vbTab, uboundn)
            ConnDevice.DataSource = DevicesList
        End If
        CheckForIllegalCrossThreadCalls = False
        ' Same as a selection change: device data is reloaded on a new thread, then the model
        ' label is updated.
        t = New Thread(AddressOf GetDeviceData)
        t.Start()
        ConnText.Text = "设备信息：" & SC("adb -s " & ConnDevice.Text & " shell getprop ro.product.model")
    End Sub

    Private Sub DownBtn_Click(sender As Object, e As EventArgs) Handles DownBtn.Click
        If Msgbox2(Me, "二次确认", "进入9008串口模式(非所有机型支持，请勿反馈)", "确定", True, "取消") = "OK" Then
            ' The EDL reboot is sent only after confirmation; the snackbar does not check whether
            ' the device obeyed.
            SC("adb -s " & ConnDevice.Text & " reboot edl")
            SnackBar(Me, "已重启并进入EDL模式", 3000)
        End If
    End Sub

    Private Sub DSPI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DSPI.SelectedIndexChanged
        ' Maps the chosen page name to the index stored in defPage. Names not listed leave defPage
        ' unchanged, and Option Compare Text lets "adb终端" match as well.
        Dim defP As String = DSPI.SelectedItem.ToString
        If defP = "主页" Then
            defPage = 0
        ElseIf defP = "软件管理" Then
            defPage = 1

        ElseIf defP = "显示设置" Then
            defPage = 2

        ElseIf defP = "系统界面" Then
            defPage = 3

        ElseIf defP = "电池管理" Then
            defPage = 4

        ElseIf defP = "无级调节" Then
            defPage = 5

        ElseIf defP = "控机脚本" Then
            defPage = 6
        ElseIf defP = "ADB终端" Then
            defPage = 7
        End If

    End Sub

    Private Sub TabPage6_Click(sender As Object, e As EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub FileBat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FileBat.SelectedIndexChanged
        ' Scripts are looked up in a Script folder next to the executable, by the list's current
        ' file name.
        Dim FilePath As String = Application.StartupPath & "\Script" & "\" & FileBat.FileName
        ' A chosen file that cannot be read is reported, and so is not taken for the script still
        ' shown; the editor and buttons keep their previous state. With no file chosen (the list
        ' is being refreshed) nothing is said.
        Try
            BatScript.Text = IO.File.ReadAllText(FilePath)
            ' The editor and simulation buttons are enabled only once a file has been read.
            BatScript.Enabled = True
            AutoDelay.Enabled = True
            ScriptSimu.Enabled = True
            SysSimu.Enabled = True
            SoftSimu.Enabled = True
            BtnSimu.Enabled = True
            TouchSimu.Enabled = True
            SAR.Enabled = True
            ' Moves the caret to the end and scrolls there, so the script's last lines are visible
            ' and typing appends.
            BatScript.SelectionStart = BatScript.Text.Length
            BatScript.ScrollToCaret()
            BatScript.Focus()
        Catch
            If FileBat.FileName <> "" Then Msgbox2(Me, "ERROR", "无法读取脚本 " & FileBat.FileName & "！", "确定", False, "取消")
        End Try
    End Sub

    Private Sub NewScript_Click(sender As Object, e As EventArgs) Handles NewScript.Click
        ' Script creation happens in a separate form; the list here only shows it after a refresh.
        newScriptFile2Gen.Show()
    End Sub

    Private Sub ReFS_Click(sender As Object, e As EventArgs) Handles ReFS.Click
        ' Re-reading the list can raise FileBat_SelectedIndexChanged with no file chosen, which
        ' that handler tolerates.
        FileBat.Refresh()
    End Sub

    Public Sub ShowFreqTable(cpu As Integer)
        ' The window is shown before the adb call, so it appears with its title while the table is
        ' still being read.
        LongMsgBox.Show()
        LongMsgBox.Text = "CPU " & cpu & " 频率表"
        ' Line breaks are removed and the space-separated kHz values are split apart.
        Dim freqRaw As String() = Split(Replace(SC("adb -s " & ConnDevice.Text & " shell cat /sys/devices/system/cpu/cpu" & cpu & "/cpufreq/scaling_available_frequencies"), vbCrLf, ""), " ")
        Dim freqFormatted As String = "CPU " & cpu & " 频率表(MHz)" & vbCrLf & vbCrLf  ' 添加标题
        ' The loop stops one short of UBound, leaving out the last piece, which is empty when the
        ' list ends with a space. For example, "300000 576000 " gives 300 and 576.
        For i As Integer = 0 To UBound(freqRaw) - 1
            freqFormatted &= CInt(freqRaw(i) / 1000) & vbCrLf ' 每个频率后添加换行符
        Next
        LongMsgBox.LoadData.Text = freqFormatted
        ' The window is sized from the text control: 240 narrower and 50 taller than LoadData.
        LongMsgBox.Width = LongMsgBox.LoadData.Width - 240
        LongMsgBox.Height = LongMsgBox.LoadData.Height + 50

    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Components are disposed only on an explicit Dispose call. The Finally makes sure the
        ' base form is disposed even if that throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
