' Manages Android packages and device info on the device named in ConnDevice.Text by building adb
' command lines, handing them to SC, and parsing the returned text into labels, dialogs and
' counts. Click handlers act on the package name in pkg.Text: most first call GetApkExist, then
' ask for confirmation, run one pm/am/monkey command, and append a line to Log\history.txt.
' Installing, pushing and extracting run on new threads. The click handler fills OpenFileDialog1
' and turns off cross-thread control checks before the worker reads FileNames and later writes
' button text. GetDens calls GetReso so it can feed the screen width into GetDensDP, which also
' refreshes the resolution label.
Option Compare Text
Imports System.ComponentModel
Imports System.IO

Imports System.Threading
Partial Public Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    ''' <summary>
    ''' Fills BatSpec with level, voltage and temperature from three dumpsys calls; there is no Try,
    ''' so malformed output raises to the caller.
    ''' </summary>
    Public Sub GetBatSpecInfo()
        ' CInt then CStr turns the raw reply into a plain integer string, and throws if the reply
        ' is not numeric.
        Dim BatteryLevel As String = CStr(CInt(SC("adb -s " & ConnDevice.Text & " shell dumpsys battery get level")))
        Dim VoltMsg = SC("adb -s " & ConnDevice.Text & " shell dumpsys battery | findstr voltage:")
        ' When dumpsys also prints a "Max charging voltage:" line, splitting on "voltage: " yields
        ' three pieces, and that line's value comes first.
        Dim VoltSplit() = Split(VoltMsg, "voltage: ")
        Dim Voltage As String
        If VoltMsg.Contains("Max charging voltage:") Then
            ' Index 2 skips the max-charging value: "Max charging voltage: 5000000 … voltage:
            ' 4123" splits to [.., "5000000…", "4123"], and 4123 / 1000 shows 4.123 V.
            Voltage = Replace(VoltSplit(2), "voltage:", "") / 1000
        Else
            Voltage = Replace(VoltSplit(1), "voltage:", "") / 1000
        End If
        Dim Temp = SC("adb -s " & ConnDevice.Text & " shell dumpsys battery | findstr temp")
        Dim TempSplit() = Split(Temp, "temperature:")
        ' Temperature comes in tenths, so "temperature: 315" gives 315 / 10 = 31.5 ℃.
        Dim TempResult As String = TempSplit(1) / 10

        BatSpec.Text = "电量：" & BatteryLevel & "%  电压：" & Voltage & "V  温度：" & TempResult & "℃"
    End Sub
    ''' <summary>
    ''' Returns the effective DPI, preferring an override over the physical value, and updates
    ''' DensNow as a side effect. It queries wm density up to twice. On any exception it shows N/A
    ''' and returns the Integer default 0.
    ''' </summary>
    Public Function GetDens() As Integer
        Try
            If SC("adb -s " & ConnDevice.Text & " shell wm density").Contains("Override density") Then
                ' With an override, both the Physical and Override lines are present, so the text
                ' after "Override density: " is the active value.
                Dim DensValue() = Split(SC("adb -s " & ConnDevice.Text & " shell wm density"), "Override density: ")
                ' GetReso here also refreshes ResoNow. If it fails, it returns 0, which makes the
                ' smallest width 0.
                DensNow.Text = "显示密度(DPI)：" & Replace(DensValue(1), vbCrLf, "") & "   最小宽度(dp)：" & GetDensDP(DensValue(1), GetReso())
                GetDens = DensValue(1)
            Else
                Dim DensValue = Replace(SC("adb -s " & ConnDevice.Text & " shell wm density"), "Physical density: ", "")
                DensNow.Text = "显示密度(DPI)：" & Replace(DensValue, vbCrLf, "") & "   最小宽度(dp)：" & GetDensDP(DensValue, GetReso())
                GetDens = DensValue
            End If
        Catch
            DensNow.Text = "显示密度：N/A"
        End Try

    End Function
    ''' <summary>
    ''' Returns the width part of wm size, preferring the override line; "1080x2400" splits on "x"
    ''' to return 1080. On failure it shows N/A and returns 0.
    ''' </summary>
    Public Function GetReso() As Integer
        Try
            If SC("adb -s " & ConnDevice.Text & " shell wm size").Contains("Override size") Then
                Dim ResoValue() = Split(SC("adb -s " & ConnDevice.Text & " shell wm size"), "Override size: ")
                Dim ResoSplit() = Split(ResoValue(1), "x")
                ResoNow.Text = "分辨率：" & ResoValue(1)
                GetReso = ResoSplit(0)
            Else
                Dim ResoValue = Replace(SC("adb -s " & ConnDevice.Text & " shell wm size"), "Physical size: ", "")
                Dim ResoSplit() = Split(ResoValue, "x")
                ResoNow.Text = "分辨率：" & ResoValue
                GetReso = ResoSplit(0)

            End If
        Catch
            ResoNow.Text = "分辨率：N/A"
        End Try

    End Function
    ''' <summary>
    ''' Example: width 1080 at 440 dpi gives 1080*160/440 = 392.7, which the Integer return rounds
    ''' to 393. A dpi of "0" gives an infinite Double that overflows the conversion.
    ''' </summary>
    Public Function GetDensDP(ByVal dpi As String, ByVal ResoX As Integer) As Integer
        '最小宽度(dp)	= 屏幕水平像素 * 160	/	中心点DPI
        Return ResoX * 160 / CInt(dpi)
    End Function
    ''' <summary>
    ''' Inverse of GetDensDP: 1080*160/393 = 439.7, which rounds to 440.
    ''' </summary>
    Public Function GetDensDPI(ByVal dp As String, ByVal ResoX As Integer) As Integer
        '中心点DPI = 屏幕水平像素 * 160 / 最小宽度(dp)
        Return ResoX * 160 / CInt(dp)

    End Function
    ''' <summary>
    ''' Declared without a return type, so it returns Object holding True or False.
    ''' </summary>
    Public Function GetApkExist(ByVal pkgName As String)
        '     0           1
        '成功返回True 失败返回False
        GetApkExist = True
        ' pm path prints "package:<apk path>" for an installed package and nothing otherwise, so
        ' an empty remainder after stripping the prefix and line breaks means absent.
        If Replace(Replace(SC("adb -s " & ConnDevice.Text & " shell " & "pm path " & pkgName), "package:", ""), vbCrLf, "") = "" Then GetApkExist = False
    End Function
    '软件操作
    Private Sub EnablePkg_Click(sender As Object, e As EventArgs) Handles EnablePkg.Click
        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        ' The command's reply is not checked; the snackbar and log entry follow regardless.
        SC("adb -s " & ConnDevice.Text & " shell pm enable " & pkg.Text)
        SnackBar(Me, "已启用 " & pkg.Text, 3000)
        ' The path is relative, so it resolves against the current working directory rather than
        ' StartupPath.
        File.AppendAllText("Log\history.txt", WriteLog("启用      ", pkg.Text))
    End Sub
    '==安装器====================================================================
    Private Sub InsPkg_Click(sender As Object, e As EventArgs) Handles InsPkg.Click
        Dim InstallerLogPath As String = Application.StartupPath & "\Log\installer.txt"
        OpenFileDialog1.Title = "选择APK"
        OpenFileDialog1.Filter = "Android安装包 | *.apk"
        OpenFileDialog1.RestoreDirectory = False
        ' The label is set before the dialog shows and is restored in the Else branch when the
        ' user cancels.
        InsPkg.Text = "安装中..."
        ' Lets InstallApk, on its own thread, set InsPkg.Text and show Msgbox2 without the
        ' cross-thread InvalidOperationException.
        Control.CheckForIllegalCrossThreadCalls = False
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then

            Dim newThread As New Threading.Thread(AddressOf InstallApk)
            newThread.Start()
        Else
            InsPkg.Text = "安装软件"
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and installs each chosen file in turn, counting replies that
    ''' contain "Success". Each adb stderr is appended to file.txt, which is emptied first so it
    ''' holds only this batch.
    ''' </summary>
    Public Sub InstallApk()
        Dim sResponse As String
        Dim file_txt As String = Application.StartupPath & "\Log\file.txt"
        Dim SelectFiles As String() = OpenFileDialog1.FileNames
        Dim SucessCount As Integer = 0
        Dim ErrCount As Integer = 0
        Dim FilesCount As Integer = SelectFiles.Length
        File.WriteAllText(file_txt, "")
        '--------------
        For Each selectedFile In SelectFiles
            If My.Settings.allowDowngrade = True Then
                ' -r replaces an existing install and -d permits a lower version code; this branch
                ' is used only when allowDowngrade is set.
                sResponse = SC("adb -s " & ConnDevice.Text & " install " & over14 & " -r -d """ & selectedFile & """" & " 2>>""" & file_txt & """")
            Else
                sResponse = SC("adb -s " & ConnDevice.Text & " install " & over14 & """" & selectedFile & """" & " 2>>""" & file_txt & """")
            End If
            If sResponse.Contains("Success") Then
                SucessCount += 1
            Else
                ErrCount += 1
            End If
        Next
        '--------------
        InsPkg.Text = "安装软件"
        If ErrCount = 0 Then
            Msgbox2(Me, "本次安装 " & FilesCount & " 个软件", "成功 " & SucessCount & " 个，失败 " & ErrCount & " 个", "确定", False, "取消")
            InsPkg.Text = "安装软件"
        Else
            ' With failures, the second button reads "查看日志" and returns "Cancel", which opens the
            ' collected stderr log.
            If Msgbox2(Me, "本次安装 " & FilesCount & " 个软件", "成功 " & SucessCount & " 个，失败 " & ErrCount & " 个", "确定", True, "查看日志") = "Cancel" Then Process.Start(file_txt)
        End If
    End Sub

    '============文本发送器==========================================================================
    Private Sub SedFile_Click(sender As Object, e As EventArgs) Handles SedFile.Click
        OpenFileDialog1.Title = "选择文件"
        OpenFileDialog1.Filter = "所有文件| *.*"
        OpenFileDialog1.RestoreDirectory = False
        ' Lets SendFile update SedFile.Text and show dialogs from its worker thread.
        Control.CheckForIllegalCrossThreadCalls = False
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            SedFile.Text = "发送中..."
            Dim newThread As New Threading.Thread(AddressOf SendFile)
            newThread.Start()
        Else
            SedFile.Text = "发送文件"
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Pushes each selected file into My.Settings.pushFilePath and counts replies that contain
    ''' "pushed"; failed replies are appended to the freshly emptied file.txt.
    ''' </summary>
    Public Sub SendFile()
        Dim file_txt As String = Application.StartupPath & "\Log\file.txt"
        File.WriteAllText(file_txt, "")
        Dim SelectFiles As String() = OpenFileDialog1.FileNames
        Dim SucessCount As Integer = 0
        Dim ErrCount As Integer = 0
        Dim FilesCount As Integer = SelectFiles.Length
        For Each selectedFile In SelectFiles
            ' The last piece of the split path is the bare file name. pushFilePath is concatenated
            ' directly, so it must end with "/".
            Dim file_name() = Split(selectedFile, Path.DirectorySeparatorChar)
            Dim SendFileResult As String = SC("adb -s " & ConnDevice.Text & " push """ & selectedFile & """ """ & My.Settings.pushFilePath & file_name(UBound(file_name)) & """")
            If SendFileResult.Contains("pushed") Then
                SucessCount += 1
            Else
                ErrCount += 1
                File.AppendAllText(file_txt, SendFileResult)
            End If
        Next
        If ErrCount = 0 Then
            Msgbox2(Me, "本次发送 " & FilesCount & " 个文件", "成功 " & SucessCount & " 个，失败 " & ErrCount & " 个", "确定", False, "取消")
        Else
            If Msgbox2(Me, "本次发送 " & FilesCount & " 个文件", "成功 " & SucessCount & " 个，失败 " & ErrCount & " 个", "确定", True, "查看日志") = "Cancel" Then Process.Start(file_txt)
        End If
        ' The label is reset only after the result dialog returns.
        SedFile.Text = "发送文件"
    End Sub
    '禁用Apk
    Private Sub BanPkg_Click(sender As Object, e As EventArgs) Handles BanPkg.Click
        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        If Msgbox2(Me, "二次确认", "禁用 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
            ' pm disable-user reports the new state ("disabled-user"), so a reply without
            ' "disabled" is treated as refused. Only success is logged.
            If SC("adb -s " & ConnDevice.Text & " shell pm disable-user " & pkg.Text).Contains("disabled") Then
                SnackBar(Me, "已禁用 " & pkg.Text, 3000)
                File.AppendAllText("Log\history.txt", WriteLog("禁用      ", pkg.Text))
            Else
                Msgbox2(Me, "禁用失败！", "系统不允许禁用本软件，这是无解的！", "确定", False, "取消")
            End If
        End If

    End Sub
    '清除数据
    Private Sub WipeApk_Click(sender As Object, e As EventArgs) Handles WipeApk.Click
        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        If Msgbox2(Me, "二次确认", "确定要清除" & pkg.Text & "的全部数据吗？", "确定", True, "取消") = "OK" Then
            ' pm clear's reply is not inspected.
            SC("adb -s " & ConnDevice.Text & " shell pm clear " & pkg.Text)
            SnackBar(Me, "已清除 " & pkg.Text & " 数据", 3000)
            File.AppendAllText("Log\history.txt", WriteLog("清除数据", pkg.Text))
        End If
    End Sub
    '保留数据卸载
    Private Sub KeepDataApk_Click(sender As Object, e As EventArgs) Handles KeepDataApk.Click

        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        If Msgbox2(Me, "二次确认", "保留数据卸载 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
            ' -k removes the package but keeps its data and cache directories.
            If SC("adb -s " & ConnDevice.Text & " shell pm uninstall -k " & pkg.Text).Contains("Success") Then
                SnackBar(Me, "已保留数据卸载 " & pkg.Text, 3000)
                File.AppendAllText("Log\history.txt", WriteLog("卸载(保留数据)", pkg.Text))
            Else
                Msgbox2(Me, "ERROR", "卸载 " & pkg.Text & "失败。不支持卸载系统软件！", "确定", True, "取消")
            End If
        End If
    End Sub


    Private Sub UniApk_Click(sender As Object, e As EventArgs) Handles UniApk.Click

        '检测是否是非系统软件
        If SC("adb -s " & ConnDevice.Text & " shell pm list package -3").Contains(pkg.Text) Then
            If Msgbox2(Me, "二次确认", "卸载 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
                ' This path uses adb's own uninstall rather than pm. A failure shows nothing.
                If SC("adb -s " & ConnDevice.Text & " uninstall " & pkg.Text).Contains("Success") Then
                    SnackBar(Me, "已卸载 " & pkg.Text, 3000)
                    File.AppendAllText("Log\history.txt", WriteLog("卸载      ", pkg.Text))
                End If
            End If
        '检测是否为系统软件
        Else
            If Msgbox2(Me, "二次确认", "卸载 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
                ' Anything not third-party is looked up among system packages (-s). Names found in
                ' neither list are reported as missing.
                If SC("adb -s " & ConnDevice.Text & " shell pm list package -s").Contains(pkg.Text) Then
                    If Msgbox2(Me, "检测到 " & pkg.Text & " 为系统软件！", "卸载系统软件可能导致无法开机！建议使用[禁用]功能，效果相同。", "坚持卸载", True, "取消") = "OK" Then
                        If Msgbox2(Me, "警告！", "若无法开机，您可能需要清除手机全部数据，且懂得如何刷机救砖！", "我是老手，已备份数据且有丰富的玩机救砖经验", True, "取消") = "OK" Then
                            ' Buttons are swapped here: "取消" is the OK button, and agreeing
                            ' returns "Cancel", so only that answer proceeds.
                            If Msgbox2(Me, "最后一次警告！", "继续则代表您同意承担全部责任，一切后果与作者和软件无关！", "取消", True, "同意，一切后果由我个人承担") = "Cancel" Then
                                ' --user 0 removes the package for user 0 only and -k keeps its
                                ' data; ExtApk_MouseWheel's install-existing can restore it.
                                If SC("adb -s " & ConnDevice.Text & " shell pm uninstall -k --user 0 " & pkg.Text).Contains("Success") Then
                                    SnackBar(Me, "已卸载系统软件 " & pkg.Text, 3000)
                                    File.AppendAllText("Log\history.txt", WriteLog("卸载(系统软件)", pkg.Text))
                                Else
                                    Msgbox2(Me, "ERROR", "卸载 " & pkg.Text & " 失败。厂商不允许卸载该软件！", "确定", True, "取消")
                                End If
                            End If
                        End If
                    End If
                Else
                    Msgbox2(Me, "ERROR", pkg.Text & " 不存在！", "确定", True, "取消")
                End If
            End If
        End If

    End Sub
    '启动Apk
    Private Sub OpenApk_Click(sender As Object, e As EventArgs) Handles OpenApk.Click
        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        ' monkey with the LAUNCHER category and an event count of 1 starts the package's launcher
        ' activity once.
        SC("adb -s " & ConnDevice.Text & " shell monkey -p " & pkg.Text & " -c android.intent.category.LAUNCHER 1 ")
        SnackBar(Me, "已启动 " & pkg.Text, 3000)
        File.AppendAllText("Log\history.txt", WriteLog("运行      ", pkg.Text))
    End Sub
    Private Sub FCApk_Click(sender As Object, e As EventArgs) Handles FCApk.Click
        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        ' am force-stop's reply is not checked before reporting success.
        SC("adb -s " & ConnDevice.Text & " shell am force-stop " & pkg.Text)
        SnackBar(Me, "已停止 " & pkg.Text, 3000)
        File.AppendAllText("Log\history.txt", WriteLog("强制停止", pkg.Text))

    End Sub

    '提取APK
    Private Sub ExtApk_Click(sender As Object, e As EventArgs) Handles ExtApk.Click
        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        ExtApk.Text = "提取中..."
        ' Lets ExtApkThread reset ExtApk.Text from its worker thread.
        Control.CheckForIllegalCrossThreadCalls = False
        Dim newThread As New Threading.Thread(AddressOf ExtApkThread)
        newThread.Start()
    End Sub

    ''' <summary>
    ''' Copies the package's APK to absPath as "&lt;pkg&gt;_&lt;versionName&gt;.apk". Success means
    ''' the pull reply lacks "failed".
    ''' </summary>
    Public Sub ExtApkThread()
        ' Stores the device path from pm path in apkPath for the pull below.
        apkPath = Replace(Replace(SC("adb -s " & ConnDevice.Text & " shell " & "pm path " & pkg.Text), "package:", ""), vbCrLf, "")
        Dim file_txt As String = Application.StartupPath & "\Log\file.txt"
        ' A line like "versionName=1.2.3" splits on "=" so that index 1 is the version. With no
        ' such line, Version(1) throws.
        Dim Version() = Split(SC("adb -s " & ConnDevice.Text & " shell dumpsys package " & pkg.Text & " | findstr ""versionName"""), "=")
        ' absPath is prefixed directly, so it must end with a separator.
        Dim AdbApkCmd As String = SC("adb -s " & ConnDevice.Text & " pull """ & apkPath & """ """ & absPath & pkg.Text & "_" & Replace(Version(1), vbCrLf, "") & ".apk""")
        If Not AdbApkCmd.Contains("failed") Then
            If Msgbox2(Me, "完成", "已保存 " & pkg.Text & "_" & Replace(Version(1), vbCrLf, "") & ".apk 到ApkExt目录。", "确定", True, "打开目录") = "Cancel" Then Process.Start(absPath)
        Else
            If Msgbox2(Me, "提取失败", "请查看日志", "查看日志", True, "关闭") = "OK" Then
                ' The log is written only when the user picks "查看日志", and it overwrites file.txt.
                File.WriteAllText(file_txt, AdbApkCmd)
                Process.Start(file_txt)
            End If
        End If
        ExtApk.Text = "提取安装包"
    End Sub

    ''' <summary>
    ''' Scrolling the wheel over the extract button re-enables an existing package for the user
    ''' through install-existing. There is no existence check, and a reply without "installed for
    ''' user" shows nothing.
    ''' </summary>
    Private Sub ExtApk_MouseWheel(sender As Object, e As EventArgs) Handles ExtApk.MouseWheel
        If SC("adb -s " & ConnDevice.Text & " shell cmd package install-existing " & pkg.Text).Contains("installed for user") Then
            Msgbox2(Me, "完成", "已重新安装系统软件 " & pkg.Text, "确定", False, "取消")
        End If
    End Sub
    Private Sub InfoApk_Click(sender As Object, e As EventArgs) Handles InfoApk.Click
        If Not GetApkExist(pkg.Text) Then
            Msgbox2(Me, "ERROR", pkg.Text & "不存在，请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        ' The box is shown and sized before the two dumpsys queries fill it.
        LongMsgBox.Show()
        LongMsgBox.Width = 270
        LongMsgBox.Height = 180
        ' Only text before the first "signatures=" is kept.
        Dim dmpPkg() = Split(SC("adb -s " & ConnDevice.Text & " shell dumpsys package " & pkg.Text & " | findstr ""version"""), "signatures=")
        ' Mid from position 4 drops the first three characters. Tokens 1–3 of the space split are
        ' shown, and fewer tokens throw, since there is no Try.
        Dim dump() = Split(Mid(dmpPkg(0), 4), " ")
        Dim dump2() = Split(Mid(dmpPkg(0), 4), vbCrLf)
        ' The primaryCpuAbi line has all spaces and line breaks removed, so it is appended to the
        ' dump(3) line with no separator.
        Dim cpuType As String = Replace(Replace(SC("adb -s " & ConnDevice.Text & " shell dumpsys package " & pkg.Text & " | findstr ""primaryCpuAbi"""), " ", ""), vbCrLf, "")
        Dim sFinal As String = Replace(dump2(1), " ", "") & vbCrLf & dump(1) & vbCrLf & dump(2) & vbCrLf & dump(3) & cpuType
        LongMsgBox.LoadData.Text = sFinal
    End Sub
    '==更多工具===========================================================================================================
    Private Sub ChooseAll_CheckedChanged(sender As Object, e As EventArgs) Handles ChooseAll.CheckedChanged
        ' Both branches set the same eighteen boxes, so each ends up matching ChooseAll.Checked.
        If ChooseAll.Checked = True Then
            gsf.Checked = True : yy.Checked = True : dri.Checked = True
            yx.Checked = True : bt.Checked = True : map.Checked = True
            duo.Checked = True : sousuo.Checked = True : gms.Checked = True
            xc.Checked = True : dy.Checked = True : ytb.Checked = True
            chm.Checked = True : gb.Checked = True
            bk.Checked = True : pay.Checked = True : one.Checked = True : store.Checked = True
        Else
            gsf.Checked = False : yy.Checked = False : dri.Checked = False
            yx.Checked = False : bt.Checked = False : map.Checked = False
            duo.Checked = False : sousuo.Checked = False : gms.Checked = False
            xc.Checked = False : dy.Checked = False : store.Checked = False
            ytb.Checked = False : chm.Checked = False : gb.Checked = False
            bk.Checked = False : pay.Checked = False : one.Checked = False
        End If
    End Sub





End Class
