' Dialog whose buttons each write a batch snippet into Main.BatScript at the caret, replacing any
' selection, and then close the dialog. Each snippet is an adb command aimed at the serial in
' Main.ConnDevice, followed by an echo line and a blank line.
Imports MaterialSkin
Imports MaterialSkin.Controls

Public Class sysCtl2Gen
    Inherits MaterialForm
#Region "菜单栏"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' reboot -p asks the device to power off rather than restart.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell reboot -p" & vbCrLf & "echo 执行关机命令" & vbCrLf & vbCrLf
        Close()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell reboot" & vbCrLf & "echo 执行重启命令" & vbCrLf & vbCrLf
        Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Recovery and fastboot go through adb's own reboot command instead of a shell command.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " reboot recovery" & vbCrLf & "echo 进入Recovery" & vbCrLf & vbCrLf
        Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " reboot fastboot" & vbCrLf & "echo 进入Fastboot" & vbCrLf & vbCrLf
        Close()
    End Sub

    Private Sub SaveOne_Click(sender As Object, e As EventArgs) Handles SaveOne.Click
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input text " & """" & TextBox1.Text & """" & vbCrLf & "echo 发送字符：" & TextBox1.Text & vbCrLf & vbCrLf
        If Main.AutoDelay.Checked = True Then
            ' Setting SelectedText again inserts right after the text command, so the delay
            ' follows it. Choice with /t 1 /d y waits one second, then picks y.
            Main.BatScript.SelectedText = "echo 延时1秒" + vbCrLf + "choice /t 1 /d y /n >nul " & vbCrLf & vbCrLf
        End If
        Close()
    End Sub
#End Region

    Private Sub sysCtl2Gen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Width = 620
        Height = 370
    End Sub
End Class
