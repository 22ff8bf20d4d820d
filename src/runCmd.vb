' Wraps console and adb calls and MaterialSkin dialogs for the rest of the program. SC runs a
' command through cmd.exe and returns its standard output; GetPkg and CurrentMode parse that
' output to find the focused app and whether a device is attached. CheckConnection combines
' CurrentMode with Msgbox2, whose result is the dialog result's name, to block until a device
' appears or end the program. The Shell-based helpers start adb or a URL without waiting for them.
' Text comparison makes string "=" checks such as result = "OK" case-insensitive.
Option Compare Text

Imports MaterialSkin.Controls

Module runCmd
    Public Function SC(ByVal strCMD As String) As String
        '字符串相加符号是“&”
        Dim pRun As New Process
        With pRun.StartInfo
            .FileName = "cmd.exe"
            ' "/c" makes cmd.exe exit after the command, so stdout reaches end of stream and
            ' ReadToEnd returns.
            .Arguments = "/c " & strCMD
            .UseShellExecute = False
            .RedirectStandardInput = True
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .CreateNoWindow = True
        End With
        pRun.Start()
        ' Only standard output is read, so error text from the command is not part of the result.
        Dim strOutput As String = pRun.StandardOutput.ReadToEnd

        pRun.Close()
        Return strOutput
    End Function
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As IntPtr,
       ByVal lpOperation As String,
       ByVal lpFile As String,
       ByVal lpParameters As String,
       ByVal lpDirectory As String,
       ByVal nShowCmd As Integer) As IntPtr
    Public Sub JumpWeb(ByVal url As String)
        ' Shell does not wait by default, so the URL is opened in the background and the call
        ' returns at once.
        Shell("cmd /c start " & url, vbHide)
    End Sub
    Public Sub InputKeyevent(ByVal adbCommand As System.String, ByVal device As System.String)
        '字符串相加符号是“&”
        Shell("cmd /c adb -s " & device & " shell input keyevent " & adbCommand, vbHide)
    End Sub
    Public Sub InputLongKeyevent(ByVal adbCommand As System.String, ByVal device As System.String)
        '字符串相加符号是“&”
        Shell("cmd /c adb -s " & device & " shell input keyevent --longpress " & adbCommand, vbHide)
    End Sub
    Public Function GetPkg(ByVal pkg As Boolean, ByVal device As String)
        '获取当前应用包名
        Dim items As Object = Split(runCmd.SC("adb -s " & device & " shell dumpsys window | findstr mCurrentFocus"), "/")
        If pkg = True Then
            Try
                Dim lastIndex As Integer = UBound(Split(items(0), "u0 "))
                ' With the example, the last piece after "u0 " is "com.a", the package name.
                GetPkg = Split(items(0), "u0 ")(lastIndex) '包名
            Catch
                GetPkg = "获取中..."
            End Try
        Else
            Try
                ' With the example this gives "com.a.Main". When there is no focus line, items has
                ' only one element, so the index error is caught and the placeholder text is
                ' returned.
                GetPkg = Replace(items(1), "}", "")
            Catch
                GetPkg = "获取中..."
            End Try
        End If
    End Function

    Public Function CurrentMode() '单设备时设备状态
        '判断连接模式
        CurrentMode = "nodevices"
        ' Any listed device in the "device" state counts, wherever it stands in the list, so an
        ' unauthorized or offline entry listed last does not hide an attached phone.
        If SC("adb devices").Contains(vbTab & "device") Then CurrentMode = "adb"

    End Function
    Public Function GetTime(ByVal second As String) As String
        Dim d, h, m As String
        ' The seconds string is converted implicitly. For example, 90061 gives 1 day, then (90061
        ' Mod 86400) \ 3600 = 1 hour and (90061 Mod 3600) \ 60 = 1 minute, so "1天1时1分"; leftover
        ' seconds are dropped.
        d = CStr(second \ 86400) '天
        h = CStr((second Mod 86400) \ 3600)   '小时
        m = CStr((second Mod 3600) \ 60)  '分钟
        Return d & "天" & h & "时" & m & "分"
    End Function
    Public Function Msgbox2(ByVal form As Form, ByVal title As String, ByVal content As String,
                            Optional ByVal okBtn As String = "确定", Optional ByVal cancel As Boolean = False, Optional ByVal noBtn As String = "取消") As String
        Dim dialog = New MaterialDialog(form, title, content, okBtn, cancel, noBtn)
        ' Returns the DialogResult name, such as "OK", which callers compare as text.
        Return dialog.ShowDialog(form).ToString()
    End Function

    Public Sub SnackBar(ByVal form As Form, ByVal content As String, Optional ByVal duration As Integer = 3000)
        Dim snackBar = New MaterialSnackBar(content, duration)
        snackBar.Show(form)
    End Sub

    Public Function WriteLog(ByVal op As String, ByVal pkg As String)
        ' A leading newline makes each entry a separate line when the results are appended one
        ' after another.
        Return vbNewLine & Now.ToString("yyyy-MM-dd_HH:mm:ss") & "     " & op & "     " & pkg
    End Function
    Public Sub CheckConnection(ByVal Form As Form)
        Dim result As String
        If runCmd.CurrentMode() = "nodevices" Then
            result = runCmd.Msgbox2(Form, "未检测到设备", "连接教程可查看目录下【连接教程.bat】。点击【重新连接】重试", "重新连接", True, "退出软件")
            If result = "OK" Then
                ' The device check is repeated after each "reconnect" click. Any other button ends
                ' the program, and the loop exits once a device is listed.
                While CurrentMode() = "nodevices"
                    result = runCmd.Msgbox2(Form, "未检测到设备", "连接教程可查看目录下【连接教程.bat】。点击【重新连接】重试", "重新连接", True, "退出软件")
                    If result <> "OK" Then
                        End
                    End If
                End While
            Else
                End
            End If
        End If
    End Sub

End Module
