' Sends adb shell commands to the device whose serial is in ConnDevice.Text, and keeps the form's
' theme in step. The device settings cover Google app packages, display density and size, status
' bar icons and padding, the quick settings tile count, immersive mode, network check and time
' settings, simulated battery state and font scale. Each device handler builds one command string
' as "adb -s <serial> shell …", runs it through runCmd.SC, then reports with runCmd.SnackBar or
' runCmd.Msgbox2. Option Compare Text makes every string "=" below case-insensitive, including the
' combo-box item matches and the "DPI" test. Density and size changes start a background thread
' that calls GetDens. SwitchTheme cycles the shared colorNum counter and stores the choice in
' My.Settings.DThemeNum.
Option Compare Text

Imports MaterialSkin
Imports Microsoft.Win32
Imports System.Threading

Partial Public Class Main
    Inherits MaterialSkin.Controls.MaterialForm

#Region "谷歌框架"

    ''' <summary>
    ''' Each check box maps to exactly one package, and a checked box sends one "pm enable" in the
    ''' fixed order below. The snack bar appears even when nothing is checked and no command was
    ''' sent. The box-to-package list must stay identical to the one in DisableAll_Click, or a
    ''' package could be disabled with no way back here.
    ''' </summary>
    Private Sub EnableAll_Click(sender As Object, e As EventArgs) Handles EnableAll.Click
        If bk.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.podcasts")
        If one.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.subscriptions.red")
        If gb.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.inputmethod.latin")
        If pay.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.walletnfcrel")
        If gsf.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.gsf")
        If ytb.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.youtube.music")
        If chm.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.android.chrome")
        If store.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.android.vending")
        If bt.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.backuptransport")
        If gms.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.gms")
        If sousuo.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.googlequicksearchbox")
        If duo.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.tachyon")
        If dy.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.videos")
        If map.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.maps")
        If xc.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.photos")
        If dri.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.apps.docs")
        If yx.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.gm")
        If yy.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm enable " & "com.google.android.music")
        runCmd.SnackBar(Me, "已启用所选项", 3000)
    End Sub

    ''' <summary>
    ''' Uses "pm disable-user" for the same packages, so the packages stay installed and
    ''' EnableAll_Click can turn them back on.
    ''' </summary>
    Private Sub DisableAll_Click(sender As Object, e As EventArgs) Handles DisableAll.Click
        If bk.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.podcasts")
        If one.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.subscriptions.red")
        If gb.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.inputmethod.latin")
        If pay.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.walletnfcrel")
        If gsf.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.gsf")
        If ytb.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.youtube.music")
        If chm.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.android.chrome")
        If store.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.android.vending")
        If bt.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.backuptransport")
        If gms.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.gms")
        If sousuo.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.googlequicksearchbox")
        If duo.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.tachyon")
        If dy.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.videos")
        If map.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.maps")
        If xc.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.photos")
        If dri.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.apps.docs")
        If yx.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.gm")
        If yy.Checked = True Then runCmd.SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & "com.google.android.music")
        runCmd.SnackBar(Me, "已禁用所选项", 3000)
    End Sub

#End Region

#Region "屏幕密度分辨率"

    '密度
    Private Sub ChangeDens_Click(sender As Object, e As EventArgs) Handles ChangeDens.Click
        ' Under Option Compare Text, "dpi" or "Dpi" also match. In DPI mode the typed number goes
        ' to wm density as is. Any other unit is first turned into a DPI value by GetDensDPI,
        ' using the current resolution from GetReso. DensType must have a selection, because
        ' SelectedItem.ToString is called without a check.
        If DensType.SelectedItem.ToString = "DPI" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell wm density " & DensNum.Text)
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell wm density " & GetDensDPI(DensNum.Text, GetReso()))
        End If
        runCmd.SnackBar(Me, "修改完成！", 3000)
        ' GetDens runs on its own thread, so the click handler returns as soon as the change
        ' command and snack bar are done rather than waiting for the read-back.
        Dim d = New Thread(Sub()
                                 GetDens()
                             End Sub)
        d.Start()
    End Sub

    Private Sub ChangeReso_Click(sender As Object, e As EventArgs) Handles ChangeReso.Click
        ' wm size expects width and height joined by "x". For example, ResoX 1080 and ResoY 2400
        ' give "wm size 1080x2400".
        runCmd.SC("adb -s " & ConnDevice.Text & " shell wm size " & ResoX.Text & "x" & ResoY.Text)
        runCmd.SnackBar(Me, "修改完成！", 3000)
        ' Reads density and resolution back, as ChangeDens does, so both labels follow.
        Dim d As New Thread(Sub() GetDens())
        d.Start()
    End Sub

    Private Sub RestoreDens_Click(sender As Object, e As EventArgs) Handles RestoreDens.Click
        ' "wm density reset" drops any override and returns the device's own density, which
        ' GetDens then reads back.
        runCmd.SC("adb -s " & ConnDevice.Text & " shell wm density reset")
        runCmd.SnackBar(Me, "已恢复默认", 3000)
        Dim d As New Thread(Sub() GetDens())
        d.Start()
    End Sub

    Private Sub RestoreReso_Click(sender As Object, e As EventArgs) Handles RestoreReso.Click
        ' "wm size reset" clears the override set by ChangeReso_Click. The read-back then shows
        ' the native resolution.
        runCmd.SC("adb -s " & ConnDevice.Text & " shell wm size reset")
        runCmd.SnackBar(Me, "已恢复默认", 3000)
        Dim d As New Thread(Sub() GetDens())
        d.Start()
    End Sub

    Private Sub DensType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DensType.SelectedIndexChanged
        ' The hint shows the selected unit, so the number typed into DensNum is read the same way
        ' ChangeDens_Click will treat it.
        DensNum.Hint = DensType.SelectedItem.ToString
    End Sub

#End Region

#Region "状态栏图标"

    Private Sub HideStaIco_Click(sender As Object, e As EventArgs) Handles HideStaIco.Click
        ' Each fragment is either a name followed by a comma or empty, so the fragments can be
        ' joined with no separator logic.
        Dim xmzen As String
        Dim xmbat As String
        Dim xmnfc As String
        Dim xmear As String
        Dim xmcast As String
        Dim xmmobile As String
        Dim xmtime As String
        Dim xmwlan As String
        Dim xmalarm As String
        Dim xmair As String
        Dim xmbt As String
        Dim xmloc As String
        If CheckButtonZEN.Checked = True Then xmzen = "volume," Else xmzen = ""
        If CheckButtonBAT.Checked = True Then xmbat = "battery," Else xmbat = ""
        If nfc.Checked = True Then xmnfc = "nfc," Else xmnfc = ""
        If CheckButtonear.Checked = True Then xmear = "headset," Else xmear = ""
        If CheckButtoncast.Checked = True Then xmcast = "cast," Else xmcast = ""
        If CheckButtonMOBILE.Checked = True Then xmmobile = "mobile," Else xmmobile = ""
        If CheckButtontime.Checked = True Then xmtime = "clock," Else xmtime = ""
        If CheckButtonWLAN.Checked = True Then xmwlan = "wifi," Else xmwlan = ""
        If CheckButtonALARM.Checked = True Then xmalarm = "alarm_clock," Else xmalarm = ""
        If CheckButtonAIR.Checked = True Then xmair = "airplane," Else xmair = ""
        If CheckButtonBT.Checked = True Then xmbt = "bluetooth," Else xmbt = ""
        If CheckButtonLOC.Checked = True Then xmloc = "location," Else xmloc = ""

        ' CheckBox1 decides whether clock_seconds is 1 or 0, and it is rewritten on every click
        ' whether or not it changed.
        If CheckBox1.Checked = True Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure " & "clock_seconds 1")
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure " & "clock_seconds 0")
        End If

        ' The mapping is inverted: a checked box writes 0 and an unchecked box writes 1 to
        ' show_rotation_suggestions.
        If CheckButtonROT.Checked = True Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure " & "show_rotation_suggestions 0")
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure " & "show_rotation_suggestions 1")
        End If

        ' The whole icon_blacklist value is replaced each time, so unchecking a box brings its
        ' icon back. "rotate,ime," is always included. The fragments follow in a fixed order, not
        ' the order of the boxes above. For example, with only battery and wifi checked the value
        ' is "rotate,ime,battery,wifi,", and with nothing checked it is "rotate,ime,".
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure " & "icon_blacklist rotate,ime," & xmzen & xmbat & xmtime & xmmobile & xmwlan & xmalarm & xmnfc & xmear & xmair & xmbt & xmloc & xmcast)
        runCmd.SnackBar(Me, "完成", 3000)
    End Sub

    ''' <summary>
    ''' The " " item is a blank placeholder and sends nothing. Numeric items are written without
    ''' their "dp" suffix, so "15dp" becomes 15. "默认" deletes the key so the system default applies.
    ''' An item that matches no branch does nothing.
    ''' </summary>
    Private Sub IconMargin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IconMargin.SelectedIndexChanged
        Dim margin As String = IconMargin.SelectedItem.ToString
        If margin = " " Then Exit Sub
        If margin = "0" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_rounded_content_padding 0")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If margin = "5dp" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_rounded_content_padding 5")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If margin = "10dp" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_rounded_content_padding 10")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If margin = "15dp" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_rounded_content_padding 15")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If margin = "20dp" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_rounded_content_padding 20")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If margin = "30dp" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_rounded_content_padding 30")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If margin = "默认" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings delete secure sysui_rounded_content_padding")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
    End Sub

#End Region

#Region "网络检测地址"

    Private Sub Killx_Click(sender As Object, e As EventArgs) Handles Killx.Click
        ' Chr(34) wraps each URL in double quotes so it reaches the settings command as one quoted
        ' argument. Four global settings are written in turn: the HTTP and HTTPS captive portal
        ' URLs, the time zone and the NTP server. One dialog then confirms the whole batch.
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global captive_portal_http_url " & Chr(34) & "http://connect.rom.miui.com/generate_204" & Chr(34))
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global captive_portal_https_url " & Chr(34) & "https://connect.rom.miui.com/generate_204" & Chr(34))
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global time_zone Asia/Shanghai")
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global ntp_server ntp1.aliyun.com")
        runCmd.Msgbox2(Me, "操作完成！", "可在WiFi连接时手动开关飞行模式查看是否生效", "确定", False, "取消")
    End Sub

#End Region

#Region "快捷设置图标数量"

    ''' <summary>
    ''' Same pattern as IconMargin: " " does nothing, "3" to "9" write that count to
    ''' sysui_qqs_count, and "默认" deletes the key.
    ''' </summary>
    Private Sub StaIconNum2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StaIconNum2.SelectedIndexChanged
        Dim num As String = StaIconNum2.SelectedItem.ToString
        If num = " " Then Exit Sub
        If num = "3" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_qqs_count 3")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If num = "4" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_qqs_count 4")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If num = "5" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_qqs_count 5")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If num = "6" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_qqs_count 6")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If num = "7" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_qqs_count 7")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If num = "8" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_qqs_count 8")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If num = "9" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put secure sysui_qqs_count 9")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
        If num = "默认" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings delete secure sysui_qqs_count")
            runCmd.SnackBar(Me, "完成", 3000)
        End If
    End Sub

#End Region

#Region "沉浸模式"

    Private Sub HideNav_Click(sender As Object, e As EventArgs) Handles HideNav.Click
        ' An empty package box applies the rule to all apps through "*". Otherwise pkg.Text is
        ' used as typed. policy_control holds a single value, so this replaces any earlier
        ' status-bar or full immersive rule.
        If pkg.Text = "" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global policy_control immersive.navigation=*")
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global policy_control immersive.navigation=" & pkg.Text)
        End If
        runCmd.SnackBar(Me, "沉浸导航栏", 3000)
    End Sub

    ''' <summary>
    ''' Writes the same policy_control key as HideNav_Click and HideBoth_Click, so only the most
    ''' recent of the three modes stays in effect.
    ''' </summary>
    Private Sub HideSta_Click(sender As Object, e As EventArgs) Handles HideSta.Click
        If pkg.Text = "" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global policy_control immersive.status=*")
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global policy_control immersive.status=" & pkg.Text)
        End If
        runCmd.SnackBar(Me, "沉浸状态栏", 3000)
    End Sub

    ''' <summary>
    ''' The immersive.full rule covers the status bar and the navigation bar together, with the same
    ''' "*" fallback for an empty package box.
    ''' </summary>
    Private Sub HideBoth_Click(sender As Object, e As EventArgs) Handles HideBoth.Click
        If pkg.Text = "" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global policy_control immersive.full=*")
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global policy_control immersive.full=" & pkg.Text)
        End If
        runCmd.SnackBar(Me, "全部沉浸", 3000)
    End Sub

    Private Sub ReBoth_Click(sender As Object, e As EventArgs) Handles ReBoth.Click
        ' Writes the literal value "immersive.full=null" instead of deleting the key. This
        ' replaces whichever rule the three buttons above set.
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put global policy_control immersive.full=null")
        runCmd.SnackBar(Me, "已恢复", 3000)
    End Sub

#End Region

#Region "主题切换"

    ''' <summary>
    ''' colorNum is increased first, so values 0 to 4 select schemes 1 to 5. After scheme 5 it is
    ''' set back to 0, so the next click gives scheme 1 again. Each case swaps the MaterialSkin
    ''' colour scheme, repaints with Invalidate, saves the theme number and recolours the CPU labels
    ''' to match.
    ''' </summary>
    Private Sub SwitchTheme_Click(sender As Object, e As EventArgs) Handles SwitchTheme.Click
        colorNum += 1
        Select Case colorNum
            Case 1
                SkinManager.ColorScheme = New ColorScheme(Primary.BlueGrey800, Primary.BlueGrey900, Primary.BlueGrey200, Accent.LightBlue200, TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 1
                My.Settings.Save()
                ChangeCpuInfoColor(39, 50, 55)
            Case 2
                SkinManager.ColorScheme = New ColorScheme(Primary.Teal700, Primary.Teal800, Primary.Teal200, Accent.DeepOrange200, TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 2
                My.Settings.Save()
                ChangeCpuInfoColor(0, 121, 107)
            Case 3
                SkinManager.ColorScheme = New ColorScheme(Primary.Indigo500, Primary.Indigo700, Primary.Indigo200, Accent.Pink200, TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 3
                My.Settings.Save()
                ChangeCpuInfoColor(62, 81, 180)
            Case 4
                ' Schemes 4 and 5 build their colours from RGB() integers instead of
                ' MaterialSkin's named Primary and Accent values.
                SkinManager.ColorScheme = New ColorScheme(RGB(64, 78, 231), RGB(35, 27, 228), RGB(200, 203, 239), RGB(35, 155, 37), TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 4
                My.Settings.Save()
                ChangeCpuInfoColor(231, 79, 64)
            Case 5
                SkinManager.ColorScheme = New ColorScheme(RGB(166, 152, 1), RGB(142, 129, 0), RGB(224, 185, 221), RGB(34, 87, 254), TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 5
                My.Settings.Save()
                ChangeCpuInfoColor(1, 152, 165)
        End Select
        If colorNum = 5 Then colorNum = 0
    End Sub

    ''' <summary>
    ''' Looks up the twelve labels cpu0Data to cpu11Data by name in MaterialCard3.Controls. All
    ''' twelve must exist there, because a missing name gives Nothing and setting ForeColor on it
    ''' throws.
    ''' </summary>
    Public Sub ChangeCpuInfoColor(r As Integer, g As Integer, b As Integer)
        For i = 0 To 11
            MaterialCard3.Controls.Item("cpu" & i & "Data").ForeColor = Color.FromArgb(r, g, b)
        Next
    End Sub

#End Region

#Region "模拟充电"

    ''' <summary>
    ''' The other charge boxes are unchecked before the set command. Their own CheckedChanged
    ''' handlers, such as the reset in SetWirelessCharge_CheckedChanged, therefore run first and
    ''' cannot undo this simulation. Unchecking this box runs "dumpsys battery reset", which clears
    ''' every battery override, including level and temperature set by the handlers below.
    ''' </summary>
    Private Sub SetNoCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetNoCharge.CheckedChanged
        If SetNoCharge.Checked = True Then
            SetACCharge.Checked = False
            SetWirelessCharge.Checked = False
            SetUSBCharge.Checked = False
            runCmd.SC("adb -s " & ConnDevice.Text & " shell" & " dumpsys battery set status 1")
            runCmd.SnackBar(Me, "模拟非充电", 3000)
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell" & " dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors SetNoCharge_CheckedChanged. Clearing the other boxes before sending "set wireless 1"
    ''' means a sibling's reset cannot cancel it.
    ''' </summary>
    Private Sub SetWirelessCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetWirelessCharge.CheckedChanged
        If SetWirelessCharge.Checked = True Then
            SetACCharge.Checked = False
            SetUSBCharge.Checked = False
            SetNoCharge.Checked = False
            runCmd.SC("adb -s " & ConnDevice.Text & " shell" & " dumpsys battery set wireless 1")
            runCmd.SnackBar(Me, "模拟无线充电", 3000)
        Else
            runCmd.SC("adb -s " & ConnDevice.Text & " shell" & " dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If
    End Sub

#End Region

#Region "电池信息"

    ''' <summary>
    ''' Clears all simulated battery values at once: charge state, level and temperature.
    ''' </summary>
    Private Sub RestoreBat_Click(sender As Object, e As EventArgs) Handles RestoreBat.Click
        runCmd.SC("adb -s " & ConnDevice.Text & " shell" & " dumpsys battery reset")
        runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
    End Sub

    Private Sub ChangeBatPer_Click(sender As Object, e As EventArgs) Handles ChangeBatPer.Click
        ' The command runs only when Msgbox2 returns "OK". BatPer.Text goes to "battery set level"
        ' exactly as typed.
        If runCmd.Msgbox2(Me, "二次确认", "修改电量为 " + BatPer.Text + "% ?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb -s " & ConnDevice.Text & " shell" & " dumpsys battery set level " & BatPer.Text)
            runCmd.SnackBar(Me, "已修改电量为 " + BatPer.Text + "%", 3000)
        End If
    End Sub

    Private Sub ChangeBatVol_Click(sender As Object, e As EventArgs) Handles ChangeBatVol.Click
        ' CDbl runs before any dialog, so text that is not a number throws before confirmation is
        ' asked.
        Dim TempNum As Double = CDbl(BatVol.Text)
        If runCmd.Msgbox2(Me, "二次确认", "修改电池温度为 " & TempNum & "℃ ?", "确定", True, "取消") = "OK" Then
            ' The absolute-zero check runs only after the user confirms. A rejected value shows
            ' its own dialog and sends nothing.
            If TempNum < -273.15 Then
                runCmd.Msgbox2(Me, "?????", "开尔文的棺材板压不住了！", "确定", False, "取消")
                Exit Sub
            End If
            ' The battery service takes a whole number of tenths of a degree, e.g. 36.5 ℃ is sent as
            ' 365 and 36.55 ℃ as 366.
            runCmd.SC("adb -s " & ConnDevice.Text & " shell" & " dumpsys battery set temp " & CInt(TempNum * 10))
            runCmd.SnackBar(Me, "已修改温度为 " & TempNum & "℃", 3000)
        End If
    End Sub

#End Region

#Region "系统字体"

    Private Sub SysFontSlider_MouseMove(sender As Object, e As EventArgs) Handles SysFontSlider.MouseMove
        ' Each slider step is 0.04x, so a value of 25 shows 1x and 50 shows 2x. MouseMove only
        ' updates the preview label, and nothing is sent to the device until MouseUp.
        FontSetInfo.Text = "设定倍数：" & SysFontSlider.Value * 0.04 & "x"
    End Sub

    Private Sub SysFontSlider_MouseUp(sender As Object, e As EventArgs) Handles SysFontSlider.MouseUp
        ' The same value × 0.04 is sent as font_scale and then written to both the current-scale
        ' label and the snack bar. For example, value 30 sets 1.2.
        runCmd.SC("adb -s " & ConnDevice.Text & " shell settings put system font_scale " & SysFontSlider.Value * 0.04)
        FontInfo.Text = "当前倍数：" & SysFontSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "设定倍数：" & SysFontSlider.Value * 0.04 & "x", 2000)
    End Sub

#End Region

#Region "动画播放速度"

    ''' <summary>
    ''' Updates only the window animation preview label with value × 0.04. No command is sent here.
    ''' </summary>
    Private Sub WinAnmiSlider_MouseMove(sender As Object, e As EventArgs) Handles WinAnmiSlider.MouseMove
        AniSpeedW.Text = "窗口：" & WinAnmiSlider.Value * 0.04 & "x"
    End Sub

    ''' <summary>
    ''' Updates only the transition animation preview label, using the same 0.04 step as the other
    ''' sliders.
    ''' </summary>
    Private Sub DuraAnmiSlider_MouseMove(sender As Object, e As EventArgs) Handles DuraAnmiSlider.MouseMove
        AniSpeedD.Text = "过渡：" & DuraAnmiSlider.Value * 0.04 & "x"
    End Sub

#End Region

End Class
