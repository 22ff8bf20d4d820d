Option Compare Text

Imports MaterialSkin
Imports MaterialSkin.Controls
Imports System.IO
Imports System.Threading
Imports System.Text.RegularExpressions
Imports Microsoft.Win32

Partial Public Class Main
    Inherits MaterialForm

    ''' <summary>
    ''' Handles animation scales, the screen timeout, simulated key presses, screenshots, reboots,
    ''' simulated charging, battery logging, the adb terminal, LAN debugging and blocking uninstall
    ''' of an app. Most actions build an adb command aimed with -s at the serial in ConnDevice, run
    ''' it through runCmd.SC and report through runCmd.SnackBar. Risky actions first ask
    ''' runCmd.Msgbox2 and usually go on only when it returns "OK". Several check boxes write
    ''' straight into My.Settings, which the handlers here read, such as PushToPc and PushToPcDel
    ''' for screenshots and clearI and clearO for the terminal. The charging boxes are kept mutually
    ''' exclusive, and LAN setup runs on a worker thread that reaches controls only through Invoke.
    ''' </summary>
    Private Sub ProgAnmiSlider_MouseMove(sender As Object, e As EventArgs) Handles ProgAnmiSlider.MouseMove
        '读取程序动画
        AniSpeedP.Text = "程序：" & ProgAnmiSlider.Value * 0.04 & "x"
    End Sub
    ''' <summary>
    ''' window_animation_scale is written only on release and uses the same 0.04 step as the label,
    ''' e.g. a slider value of 25 sends 1 and 0 sends 0, which turns window animations off.
    ''' </summary>
    Private Sub WinAnmiSlider_MouseUp(sender As Object, e As EventArgs) Handles WinAnmiSlider.MouseUp
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global window_animation_scale " & WinAnmiSlider.Value * 0.04)
        AniSpeedW.Text = "窗口：" & WinAnmiSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "窗口动画倍数：" & WinAnmiSlider.Value * 0.04 & "x", 2000)
    End Sub
    ''' <summary>
    ''' The label is rebuilt from the released value, so it matches what was sent even if the last
    ''' MouseMove came at another position.
    ''' </summary>
    Private Sub DuraAnmiSlider_MouseUp(sender As Object, e As EventArgs) Handles DuraAnmiSlider.MouseUp
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global transition_animation_scale " & DuraAnmiSlider.Value * 0.04)
        AniSpeedD.Text = "过渡：" & DuraAnmiSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "过渡动画倍数：" & DuraAnmiSlider.Value * 0.04 & "x", 2000)
    End Sub
    ''' <summary>
    ''' animator_duration_scale takes the program slider at the same 0.04 per step, e.g. 50 sends 2.
    ''' </summary>
    Private Sub ProgAnmiSlider_MouseUp(sender As Object, e As EventArgs) Handles ProgAnmiSlider.MouseUp
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global animator_duration_scale " & ProgAnmiSlider.Value * 0.04)
        AniSpeedP.Text = "程序：" & ProgAnmiSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "程序动画倍数：" & ProgAnmiSlider.Value * 0.04 & "x", 2000)
    End Sub

    '一般设置
    '自动锁屏时间设置
    Private Sub AutoLockScreen_Click(sender As Object, e As EventArgs) Handles AutoLockScreen.Click
        ' IsNumeric guards the multiplication below, which converts the text implicitly and would
        ' throw on letters.
        If Not IsNumeric(LockScrDura.Text) Then
            runCmd.Msgbox2(Me, "ERROR", "锁屏时间必须是数字！", "确定", False, "取消")
            Exit Sub
        End If
        If runCmd.Msgbox2(Me, "二次确认", "修改自动锁屏时间为 " & LockScrDura.Text & "s ?", "确定", True, "取消") = "OK" Then
            ' The setting is in milliseconds, so seconds are multiplied by 1000, e.g. 30 becomes
            ' 30000.
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put system screen_off_timeout " & LockScrDura.Text * 1000)
            runCmd.SnackBar(Me, "已修改自动锁屏时间为 " & LockScrDura.Text & "s", 3000)
            ' The label shows the value read back from the device, not the input. The reply's CRLF
            ' is stripped and the number divided by 1000, so 30000 shows as 30 s.
            LockDuraNow.Text = "当前锁屏时间：" & Replace(runCmd.SC("adb -s " & ConnDevice.Text & " shell settings get system screen_off_timeout"), vbCrLf, "") / 1000 & " s"
        End If
    End Sub
    '模拟按键开始
    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        ' The number is an Android key code passed with the target serial to runCmd.InputKeyevent.
        ' The other buttons follow the same pattern with their own codes.
        runCmd.InputKeyevent("3", ConnDevice.Text)
        runCmd.SnackBar(Me, "主页键", 500)
    End Sub
    Private Sub MulBtn_Click(sender As Object, e As EventArgs) Handles MulBtn.Click
        runCmd.InputKeyevent("187", ConnDevice.Text)
        runCmd.SnackBar(Me, "多任务键", 500)
    End Sub
    Private Sub BackBtn_Click(sender As Object, e As EventArgs) Handles BackBtn.Click
        runCmd.InputKeyevent("4", ConnDevice.Text)
        runCmd.SnackBar(Me, "返回键", 500)
    End Sub
    ''' <summary>
    ''' MouseUp is used instead of Click so the two mouse buttons can differ. Left sends a short
    ''' power press, and right sends a long press by key name to bring up the power menu.
    ''' </summary>
    Private Sub LSBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles LSBtn.MouseUp
        Select Case e.Button
            Case MouseButtons.Left
                runCmd.InputKeyevent("26", ConnDevice.Text)
                runCmd.SnackBar(Me, "电源键", 500)
            Case MouseButtons.Right
                runCmd.InputLongKeyevent("KEYCODE_POWER", ConnDevice.Text)
                runCmd.SnackBar(Me, "关机菜单", 500)
        End Select
    End Sub
    Private Sub LSBtn_Click(sender As Object, e As EventArgs) Handles LSBtn.Click
    End Sub
    Private Sub MuteBtn_Click(sender As Object, e As EventArgs) Handles MuteBtn.Click
        runCmd.InputKeyevent("164", ConnDevice.Text)
        runCmd.SnackBar(Me, "静音", 500)
    End Sub
    Private Sub VolPBtn_Click(sender As Object, e As EventArgs) Handles VolPBtn.Click
        runCmd.InputKeyevent("24", ConnDevice.Text)
        runCmd.SnackBar(Me, "音量+", 500)
    End Sub
    Private Sub VolMBtn_Click(sender As Object, e As EventArgs) Handles VolMBtn.Click
        runCmd.InputKeyevent("25", ConnDevice.Text)
        runCmd.SnackBar(Me, "音量-", 500)
    End Sub
    Private Sub SCBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles SCBtn.MouseUp
        Select Case e.Button
            Case MouseButtons.Left
                ' The file name is the time to the second, with dashes and an underscore so it is
                ' valid on both the device and the PC. Two shots in the same second get the same
                ' name.
                Dim pngname As String = Now.ToString("yyyy-MM-dd_HH-mm-ss")
                runCmd.SC("adb -s " & ConnDevice.Text & " shell /system/bin/screencap -p /sdcard/" & pngname & ".png")
                runCmd.SnackBar(Me, "已保存 " & pngname & ".png 在手机存储", 3000)
                ' The pull goes to the Screenshots folder under the program folder. The quotes
                ' keep a path with spaces as one argument.
                If My.Settings.PushToPc Then
                    runCmd.SC("adb -s " & ConnDevice.Text & " pull /sdcard/" & pngname & ".png """ & Application.StartupPath & "\Screenshots""")
                    runCmd.SnackBar(Me, "已推送 " & pngname & ".png 到Screenshots目录", 3000)
                End If
                ' Turning PushToPc off also clears PushToPcDel, so through these boxes the device
                ' copy is deleted only after a pull.
                If My.Settings.PushToPcDel Then
                    runCmd.SC("adb -s " & ConnDevice.Text & " shell rm /sdcard/" & pngname & ".png")
                End If
            Case MouseButtons.Right
                ' Right click opens the Screenshots folder by a relative path, which resolves
                ' against the working directory rather than Application.StartupPath.
                Process.Start("Screenshots")
        End Select
    End Sub
    ''' <summary>
    ''' This reboot runs inside the device shell. The Fastboot, Recovery and power-off handlers
    ''' below use adb's own reboot command instead.
    ''' </summary>
    Private Sub RebootBtn_Click(sender As Object, e As EventArgs) Handles RebootBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "重启?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell reboot")
            runCmd.SnackBar(Me, "已重启", 3000)
        End If
    End Sub
    Private Sub FBBtn_Click(sender As Object, e As EventArgs) Handles FBBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "进入Fastboot模式?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " reboot bootloader")
            runCmd.SnackBar(Me, "已重启并进入Fastboot模式", 3000)
        End If
    End Sub
    Private Sub RecBtn_Click(sender As Object, e As EventArgs) Handles RecBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "进入Recovery模式?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " reboot recovery")
            runCmd.SnackBar(Me, "已重启并进入Recovery模式", 3000)
        End If
    End Sub
    ''' <summary>
    ''' The script text overwrites any file of the same name in the Script folder. The file is then
    ''' launched through its Windows file association.
    ''' </summary>
    Private Sub SAR_Click(sender As Object, e As EventArgs) Handles SAR.Click
        Dim FilePath As String = Application.StartupPath & "\Script\" & FileBat.FileName
        File.WriteAllText(FilePath, BatScript.Text)
        Process.Start(FilePath)
        runCmd.SnackBar(Me, "已启动", 3000)
    End Sub
    Private Sub PowerBtn_Click(sender As Object, e As EventArgs) Handles PowerBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "关机?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " reboot -p")
            runCmd.SnackBar(Me, "已关机", 3000)
        End If
    End Sub
    ''' <summary>
    ''' These buttons open other forms with Show, which is not modal, so Main stays usable.
    ''' </summary>
    Private Sub TouchSimu_Click(sender As Object, e As EventArgs) Handles TouchSimu.Click
        TouchSimuCtl.Show()
    End Sub
    Private Sub ScriptSimu_Click(sender As Object, e As EventArgs) Handles ScriptSimu.Click
        runCtl2Gen.Show()
    End Sub
    Private Sub BtnSimu_Click(sender As Object, e As EventArgs) Handles BtnSimu.Click
        keySimu2Gen.Show()
    End Sub
    Private Sub SysSimu_Click(sender As Object, e As EventArgs) Handles SysSimu.Click
        sysCtl2Gen.Show()
    End Sub
    Private Sub SoftSimu_Click(sender As Object, e As EventArgs) Handles SoftSimu.Click
        softSimu2Gen.Show()
    End Sub
    ''' <summary>
    ''' Each tick adds the interval in seconds to the shared time field. TimeSpan counts 100 ns
    ''' ticks, hence 10,000,000 per second, e.g. 3725 seconds formats as 01:02:05. Hours leaves out
    ''' whole days, so the clock starts again from 00 after 24 hours.
    ''' </summary>
    Private Sub TimerBat_Tick(sender As Object, e As EventArgs) Handles TimerBat.Tick
        time += TimerBat.Interval / 1000
        Dim dt2 As New TimeSpan(10000000L * time)
        Dim dtStr As String = dt2.Hours.ToString("00") & ":" & dt2.Minutes.ToString("00") & ":" & dt2.Seconds.ToString("00")
        Try
            ' The level reply is converted to Integer directly. If the device is gone the
            ' conversion fails and the Catch writes a disconnected line instead.
            Dim PowLevel As Integer = runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys battery get level")
            Dim volt As String = runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys battery | findstr voltage:")
            Dim voltA() = Split(volt, "voltage: ")
            ' When the dump also has a "Max charging voltage:" line, the second piece of the split
            ' belongs to that line. The battery's own voltage is then the third piece.
            If volt.Contains("Max charging voltage:") Then
                Dim PowVol As String = Replace(voltA(2), "voltage:", "") / 1000
            Else
                Dim PowVol As String = Replace(voltA(1), "voltage:", "") / 1000
            End If
            ' tempParts keeps the pieces after the split at "temperature:". The value is in tenths
            ' of a degree, so 365 becomes 36.5.
            tempParts = Split(runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys battery | findstr temp"), "temperature:")
            Dim temp As String = tempParts(1) / 10
            ' Each record is elapsed time, level and temperature joined by commas, e.g.
            ' "00:05:00,87,36.5".
            Dim Bat = dtStr & "," & PowLevel & "," & temp & vbCrLf
            ' With RecordTemp checked, a fourth column is read from a helper activity's dump on
            ' the device. The P= prefix and the W unit are removed to leave a bare number.
            If RecordTemp.Checked Then
                Dim power As String = Replace(runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys activity com.example.powerdumper/.MainActivity power | findstr P="), "P=", "")
                Bat = dtStr & "," & PowLevel & "," & temp & "," & Replace(power, "W", "")
            End If
            ' SelectedText inserts at the caret, and the caret sits after the last insert, so each
            ' tick appends. Focus and ScrollToCaret keep the newest line in view.
            batSta.SelectedText = Bat
            batSta.Focus()
            batSta.ScrollToCaret()
        Catch
            batSta.SelectedText = dtStr & "      设备已断开  " & vbCrLf
        End Try
    End Sub
    ''' <summary>
    ''' Clearing the other three boxes fires their CheckedChanged handlers. Any box that was checked
    ''' sends "battery reset" before "usb 1" is applied, so simulated states do not stack.
    ''' </summary>
    Private Sub SetUSBCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetUSBCharge.CheckedChanged
        If SetUSBCharge.Checked = True Then
            SetACCharge.Checked = False
            SetWirelessCharge.Checked = False
            SetNoCharge.Checked = False
            runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys battery set usb 1")
            runCmd.SnackBar(Me, "模拟USB充电", 3000)
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If
    End Sub
    ''' <summary>
    ''' Same exclusive pattern as SetUSBCharge_CheckedChanged, ending in "ac 1".
    ''' </summary>
    Private Sub SetACCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetACCharge.CheckedChanged
        If SetACCharge.Checked = True Then
            SetWirelessCharge.Checked = False
            SetUSBCharge.Checked = False
            SetNoCharge.Checked = False
            runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys battery set ac 1")
            runCmd.SnackBar(Me, "模拟直流充电", 3000)
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If
    End Sub
    ''' <summary>
    ''' The choice is saved at once, so it persists across restarts.
    ''' </summary>
    Private Sub AllowDg_CheckedChanged(sender As Object, e As EventArgs) Handles AllowDg.CheckedChanged
        If AllowDg.Checked = True Then
            My.Settings.allowDowngrade = True
        Else
            My.Settings.allowDowngrade = False
        End If
        My.Settings.Save()
    End Sub
    Private Sub SavaPath_Click(sender As Object, e As EventArgs) Handles SavaPath.Click
        My.Settings.pushFilePath = RePathOnPhone.Text
        My.Settings.Save()
    End Sub
    Private Sub SaveDefPage_Click(sender As Object, e As EventArgs) Handles SaveDefPage.Click
        My.Settings.StartPageIndex = defPage
        My.Settings.Save()
        runCmd.SnackBar(Me, "已设置默认启动页面", 3000)
    End Sub
    ''' <summary>
    ''' Enter runs the typed command after checks in this order: bare "adb shell" is refused, a
    ''' "--user 0" command warns, and text not starting with "adb" is refused. The = test ignores
    ''' case under Option Compare Text, but StartsWith does not, so "ADB devices" is refused.
    ''' </summary>
    Private Sub commandText_KeyDown(Sender As Object, e As KeyEventArgs) Handles commandText.KeyDown
        If e.KeyCode = Keys.Enter Then
            If My.Settings.clearO Then resultArea.Text = ""
            If commandText.Text = "adb shell" Then
                runCmd.Msgbox2(Me, "ERROR", "shell后的命令为空！", "确定", False, "取消")
            Else
                If commandText.Text.Contains("--user 0") Then
                    ' The first button here reads 取消操作, so an "OK" result means the user chose to
                    ' cancel and nothing runs. Only the second button lets the command through.
                    If runCmd.Msgbox2(Me, "警告", "强制卸载系统软件可导致无法开机！", "取消操作", True, "继续卸载") = "OK" Then Exit Sub
                End If
                If Not commandText.Text.StartsWith("adb") Then
                    If runCmd.Msgbox2(Me, "ERROR", "非ADB命令！", "确定", False, "取消") = "OK" Then commandText.Text = ""
                    Exit Sub
                End If
                ' Each write to SelectedText fires resultArea_TextChanged, which moves the caret
                ' to the end. The sent line and the reply are therefore appended in order, with
                ' the command logged before it runs.
                resultArea.SelectedText = "[SED]:" & vbCrLf & commandText.Text & vbCrLf
                resultArea.SelectedText = "[RTN]:" & vbCrLf & runCmd.SC(commandText.Text) & vbCrLf
                commandText.isFocused = True
                If My.Settings.clearI Then commandText.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps the output scrolled to the bottom and returns focus to the input box, so the next
    ''' command can be typed at once.
    ''' </summary>
    Private Sub resultArea_TextChanged(sender As Object, e As EventArgs) Handles resultArea.TextChanged
        resultArea.SelectionStart = resultArea.Text.Length
        resultArea.ScrollToCaret()
        commandText.Focus()
    End Sub
    Private Sub ClearInput_CheckedChanged(sender As Object, e As EventArgs) Handles ClearInput.CheckedChanged
        If ClearInput.Checked = True Then
            My.Settings.clearI = True
        Else
            My.Settings.clearI = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub ClearOutput_CheckedChanged(sender As Object, e As EventArgs) Handles ClearOutput.CheckedChanged
        If ClearOutput.Checked = True Then
            My.Settings.clearO = True
        Else
            My.Settings.clearO = False
        End If
        My.Settings.Save()
    End Sub
    Private Sub MaterialButton9_Click(sender As Object, e As EventArgs)
        runCmd.JumpWeb("https://www.toolbox-site.example/joingroup/")
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub
    ''' <summary>
    ''' With auto fill on, the box is locked so its text comes only from code. Turning it off
    ''' unlocks and empties the box so a stale package name is not reused.
    ''' </summary>
    Private Sub AutoFillPkg_CheckedChanged(sender As Object, e As EventArgs) Handles AutoFillPkg.CheckedChanged
        If AutoFillPkg.Checked = True Then
            My.Settings.autoFill = True
            pkg.Enabled = False
            pkg.Hint = "软件包名(关闭自动填充可手动输入)"
            My.Settings.Save()
        Else
            pkg.Enabled = True
            My.Settings.autoFill = False
            pkg.Hint = "软件包名"
            My.Settings.Save()
            pkg.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Turning the pull off also disables and clears the delete option, because deleting the device
    ''' copy without a pull would leave no copy at all.
    ''' </summary>
    Private Sub PushToPc_CheckedChanged(sender As Object, e As EventArgs) Handles PushToPc.CheckedChanged
        If PushToPc.Checked = True Then
            My.Settings.PushToPc = True
            PushToPcDel.Enabled = True
        Else
            My.Settings.PushToPc = False
            PushToPcDel.Enabled = False
            PushToPcDel.Checked = False
            My.Settings.PushToPcDel = False
        End If
    End Sub

    Private Sub PushToPcDel_CheckedChanged(sender As Object, e As EventArgs) Handles PushToPcDel.CheckedChanged
        If PushToPcDel.Checked = True Then
            My.Settings.PushToPcDel = True
        Else
            My.Settings.PushToPcDel = False
        End If
    End Sub
    ''' <summary>
    ''' The relative path resolves against the working directory. Process.Start throws when the file
    ''' is missing, and the Catch turns that into a no-history message.
    ''' </summary>
    Private Sub LogInfo_Click(sender As Object, e As EventArgs) Handles LogInfo.Click
        Try
            Process.Start("Log\history.txt")
        Catch
            runCmd.Msgbox2(Me, "提示", "没有任何操作记录！", "确定", False, "取消")
        End Try
    End Sub

    Private Sub TabPage10_Click(sender As Object, e As EventArgs) Handles TabPage10.Click

    End Sub
    ''' <summary>
    ''' The name must be only letters, digits, underscores and dots, and GetApkExist must find it,
    ''' before anything goes into a shell command.
    ''' </summary>
    Private Sub PhbUniApk_Click(sender As Object, e As EventArgs) Handles PhbUniApk.Click
        If Not Regex.IsMatch(pkg.Text, "^[A-Za-z0-9_.]+$") OrElse Not GetApkExist(pkg.Text) Then
            runCmd.Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", False, "取消")
        Else
            ' Only packages listed by pm list package -3, the third-party list, are handled.
            If runCmd.SC("adb -s " & ConnDevice.Text & " shell pm list package -3").Contains(pkg.Text) Then
                ' The SDK level picks a per-release transaction code: code sets the block and code
                ' + 1 reads it, e.g. SDK 30 gives 156 to set and 157 to read. Levels below 25 or
                ' above 36 are refused before any call.
                Dim sdk = Int(runCmd.SC("adb -s " & ConnDevice.Text & " shell getprop ro.build.version.sdk"))
                Dim code As Integer = 0
                Select Case sdk
                    Case Is < 25
                        runCmd.Msgbox2(Me, "ERROR", "本功能不支持安卓7.1.2以下的系统(SDK" & sdk & ")", "确定", False, "知道了")
                        Exit Sub
                    Case 25
                        code = 145
                    Case 26
                        code = 151
                    Case 27
                        code = 151
                    Case 28
                        code = 152
                    Case 29
                        code = 151
                    Case 30
                        code = 156
                    Case 31
                        code = 136
                    Case 32
                        code = 136
                    Case 33
                        code = 133
                    Case 34
                        code = 134
                    Case 35
                        code = 138
                    Case 36
                        code = 139
                    Case Is > 36
                        runCmd.Msgbox2(Me, "ERROR", "本功能暂不支持安卓16以上的系统", "确定", False, "知道了")
                        Exit Sub
                End Select

                Dim disableState As String
                ' The read reply is searched for any "1" character, which is taken to mean
                ' uninstall is blocked.
                If runCmd.SC("adb -s " & ConnDevice.Text & " shell service call package " & code + 1 & " s16 " & pkg.Text & " i32 0").Contains("1") Then
                    disableState = "已被禁止卸载，是否允许？"
                    If runCmd.Msgbox2(Me, "状态", pkg.Text & " " & disableState, "允许", True, "取消") = "OK" Then
                        ' The set call sends i32 0 here to allow uninstall, and i32 1 in the
                        ' branch below to block it.
                        runCmd.SC("adb -s " & ConnDevice.Text & " shell service call package " & code & "  s16  " & pkg.Text & " i32 0 i32 0")
                        runCmd.SnackBar(Me, "已允许卸载 " & pkg.Text, 3000)
                    End If
                Else
                    disableState = "当前可卸载，是否禁止卸载？"
                    If runCmd.Msgbox2(Me, "状态", pkg.Text & " " & disableState, "禁止", True, "取消") = "OK" Then
                        runCmd.SC("adb -s " & ConnDevice.Text & " shell service call package " & code & "  s16  " & pkg.Text & " i32 1 i32 0")
                        ' After blocking, the state is read again. If the reply still has no "1",
                        ' the system ignored the call and the feature is reported as unavailable.
                        If runCmd.SC("adb -s " & ConnDevice.Text & " shell service call package " & code + 1 & " s16 " & pkg.Text & " i32 0").Contains("1") Then
                            runCmd.SnackBar(Me, "已禁止卸载 " & pkg.Text, 3000)
                        Else
                            runCmd.SnackBar(Me, "当前系统不允许此操作，本功能不可用！" & pkg.Text, 3000)
                        End If
                    End If
                End If
            Else
                runCmd.Msgbox2(Me, "ERROR", "本功能仅适用于第三方软件！", "确定", False, "取消")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hides the side labels and cards, moves the remaining ones to the left edge and narrows the
    ''' window to 450 through the shared windowWidth field. The window is then minimized and
    ''' restored.
    ''' </summary>
    Private Sub Label36_Click(sender As Object, e As EventArgs) Handles Label36.Click
        Label14.Visible = False
        MaterialCard4.Visible = False
        MaterialCard13.Visible = False
        Label15.Visible = False
        Label36.Left = 40
        MaterialCard9.Left = 40
        windowWidth = 450
        Me.Width = windowWidth
        Me.WindowState = FormWindowState.Minimized
        Me.WindowState = FormWindowState.Normal
    End Sub
    Private Sub TabPage4_Click(sender As Object, e As EventArgs) Handles TabPage4.Click

    End Sub

    ''' <summary>
    ''' When the button reads 断开, a successful disconnect shows a message and then ends the whole
    ''' program with End. If the reply lacks "disconnected", control falls through to a new
    ''' connection attempt, which runs RunLANADB on its own thread.
    ''' </summary>
    Private Sub LANDebug_Click(sender As Object, e As EventArgs) Handles LANDebug.Click
        If LANDebug.Text = "断开" Then
            If runCmd.SC("adb -s " & ConnDevice.Text & " disconnect " & ConnDevice.Text).Contains("disconnected") Then
                runCmd.Msgbox2(Me, "完成", "已断开 " & ConnDevice.Text & "。请重启软件！", "确定", False, "退出软件")
                End
            End If
        End If
        LANDebug.Text = "连接中..."
        Dim onRefreshThread As New Thread(AddressOf RunLANADB)
        onRefreshThread.Start()
    End Sub
    ' Runs on its own thread: the adb calls stay here, and each read or change of a control goes to
    ' the window's thread through Invoke. "连接中..." stays until the work ends, unless the device
    ' list reloaded after a connection has set the button already.
    Public Sub RunLANADB()
        ' The serial is read once up front, so every later call in this method targets the same
        ' device.
        Dim device As String = Invoke(Function() ConnDevice.Text)
        ' Takes the device's global IP from the inet line as the text before the first "/", with
        ' "inet " and spaces removed, e.g. "    inet A.B.C.D/24 brd ..." gives "A.B.C.D". If
        ' several lines match, only the first address is used.
        Dim CheckIP As String = Replace(Replace(Split(runCmd.SC("adb -s " & device & " shell ip addr show to 0.0.0.0/0 scope global | findstr inet"), "/")(0), "inet ", ""), " ", "")
        ' A reply with "restarting" means the device switched adb to TCP port 5555, which adb
        ' connect uses when no port is given. Otherwise no message is shown and only the button
        ' text is reset.
        If runCmd.SC("adb -s " & device & " tcpip 5555").Contains("restarting") Then
            If runCmd.SC("adb connect " & CheckIP).Contains("connected") Then
                Invoke(Sub()
                           runCmd.Msgbox2(Me, "连接成功！", "请在列表内选择网络设备，连接后即可断开数据线！", "确定", False, "确定")
                           ' Reloads the device list so the new network entry can be picked.
                           RefreshDevices.PerformClick()
                       End Sub)
            Else
                Invoke(Sub() runCmd.Msgbox2(Me, "连接失败！", "手机与电脑必须处于同一局域网，请检查网络设置！", "确定", False, "确定"))
            End If
        End If
        Invoke(Sub() If LANDebug.Text = "连接中..." Then LANDebug.Text = "网络调试")
    End Sub
    Private Sub ConnText_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Label15_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Opens an external profile page through runCmd.JumpWeb, as the two handlers below also do.
    ''' </summary>
    Private Sub Label48_Click(sender As Object, e As EventArgs) Handles Label48.Click
        runCmd.JumpWeb("https://space.bilibili.com/10000001")
    End Sub
    Private Sub Label53_Click(sender As Object, e As EventArgs) Handles Label53.Click
        runCmd.JumpWeb("http://www.coolapk.com/u/10000002")
    End Sub
    Private Sub Label55_Click(sender As Object, e As EventArgs) Handles Label55.Click
        runCmd.JumpWeb("https://www.douyin.com/user/EXAMPLE_USER_ID")
    End Sub
    Private Sub BackBtn_Click_1(sender As Object, e As EventArgs) Handles BackBtn.Click
    End Sub
    Private Sub Label61_Click(sender As Object, e As EventArgs)
    End Sub

End Class
