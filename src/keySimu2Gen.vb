''' <summary>
''' Each button handler inserts an adb command for the device named in Main.ConnDevice into
''' Main.BatScript, replacing any selected text, followed by an echo label line. When Main.AutoDelay
''' is checked, a one-second wait block is inserted right after it, and then the dialog closes.
''' </summary>
Public Class keySimu2Gen

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        ' Key code 3 is Android's Home key. Assigning SelectedText leaves the caret after the
        ' inserted text, so the delay block below follows this command.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input keyevent 3 " & vbCrLf & "echo 模拟主页键" & vbCrLf & vbCrLf
        If Main.AutoDelay.Checked Then
            ' The choice command times out after one second and defaults to Y, and >nul hides its
            ' prompt, so the batch pauses without needing input.
            Main.BatScript.SelectedText = "echo 延时1秒" & vbCrLf & "choice /t 1 /d y /n >nul " & vbCrLf & vbCrLf
        End If
        Close()
    End Sub

    Private Sub BackBtn_Click(sender As Object, e As EventArgs) Handles BackBtn.Click
        ' Key code 4 is Android's Back key.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input keyevent 4 " & vbCrLf & "echo 返回键" & vbCrLf & vbCrLf
        If Main.AutoDelay.Checked Then
            Main.BatScript.SelectedText = "echo 延时1秒" & vbCrLf & "choice /t 1 /d y /n >nul " & vbCrLf & vbCrLf
        End If
        Close()
    End Sub

    Private Sub MulBtn_Click(sender As Object, e As EventArgs) Handles MulBtn.Click
        ' Key code 187 is Android's app-switch key.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input keyevent 187 " & vbCrLf & "echo 多任务" & vbCrLf & vbCrLf
        If Main.AutoDelay.Checked Then
            Main.BatScript.SelectedText = "echo 延时1秒" & vbCrLf & "choice /t 1 /d y /n >nul " & vbCrLf & vbCrLf
        End If
        Close()
    End Sub

    Private Sub LSBtn_Click(sender As Object, e As EventArgs) Handles LSBtn.Click
        ' Key code 26 is the power key.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input keyevent 26 " & vbCrLf & "echo 锁屏" & vbCrLf & vbCrLf
        If Main.AutoDelay.Checked Then
            Main.BatScript.SelectedText = "echo 延时1秒" & vbCrLf & "choice /t 1 /d y /n >nul " & vbCrLf & vbCrLf
        End If
        Close()
    End Sub

    Private Sub SCBtn_Click(sender As Object, e As EventArgs) Handles SCBtn.Click
        ' Every capture writes to the same device path, so later screenshots overwrite earlier
        ' ones.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell /system/bin/screencap -p /sdcard/screen.png" & vbCrLf & "echo 截屏" & vbCrLf & vbCrLf
        If Main.AutoDelay.Checked Then
            Main.BatScript.SelectedText = "echo 延时1秒" & vbCrLf & "choice /t 1 /d y /n >nul " & vbCrLf & vbCrLf
        End If
        Close()
    End Sub

    Private Sub MuteBtn_Click(sender As Object, e As EventArgs) Handles MuteBtn.Click
        ' Key code 164 is Android's volume-mute key.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input keyevent 164 " & vbCrLf & "echo 静音" & vbCrLf & vbCrLf
        If Main.AutoDelay.Checked Then
            Main.BatScript.SelectedText = "echo 延时1秒" & vbCrLf & "choice /t 1 /d y /n >nul " & vbCrLf & vbCrLf
        End If
        Close()
    End Sub

    Private Sub keySimu2Gen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Width = 430
        Height = 200
    End Sub
End Class
