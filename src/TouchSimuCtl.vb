' Builds adb tap, hold and swipe commands from the form's coordinate boxes and inserts them at the
' selection in Main.BatScript, each with an echo line and, when Main.AutoDelay is checked, a
' one-second delay, closing the dialog after each insert. Every command targets the serial in
' Main.ConnDevice.Text, and two buttons switch the device's pointer_location setting through
' runCmd.SC.
Option Compare Text
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Public Class TouchSimuCtl

    Private Sub Label8_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs)


    End Sub
    Private Sub TouchSimuCtl_Load(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles MyBase.Load
        Me.Width = 560
        Me.Height = 410
        ' TextBox6 holds the hold duration and stays hidden while the tap operation is chosen,
        ' matching OperateType_SelectedIndexChanged.
        Me.TextBox6.Visible = False
        Me.ActiveControl = Me.TextBox10
    End Sub
    Private Sub SaveOne_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles SaveOne.Click
        If Me.OperateType.SelectedItem.ToString = "点击" Then
            Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input tap " & Me.TextBox10.Text & " " & TextBox7.Text & vbNewLine &
                "echo 点击：" & Me.TextBox10.Text & " " & TextBox7.Text & vbNewLine & vbNewLine
            If Main.AutoDelay.Checked = True Then
                ' Setting SelectedText again inserts right after the command just written, because
                ' the caret moves past replaced text; choice /t 1 /d y waits one second and picks
                ' y.
                Main.BatScript.SelectedText = "echo 延时1秒" & vbNewLine & "choice /t 1 /d y /n >nul " & vbNewLine & vbNewLine
            End If
            Me.Close()
        Else
            ' A hold is a swipe whose start and end match, e.g. 100 200 100 200 500 presses
            ' (100,200) for 500 ms.
            Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input swipe " & Me.TextBox10.Text & " " & TextBox7.Text & " " & Me.TextBox10.Text & " " & TextBox7.Text & " " & TextBox6.Text & vbNewLine &
           "echo 点击：" & Me.TextBox10.Text & " " & TextBox7.Text & "，持续 " & TextBox6.Text & " 毫秒" & vbNewLine & vbNewLine
            If Main.AutoDelay.Checked = True Then
                Main.BatScript.SelectedText = "echo 延时1秒" & vbNewLine & "choice /t 1 /d y /n >nul " & vbNewLine & vbNewLine
            End If
            Me.Close()
        End If

    End Sub

    Private Sub SaveSwipe_Click(sender As Object, e As EventArgs) Handles SaveSwipe.Click
        ' Swipe arguments run x1 y1 x2 y2 duration: TextBox1/TextBox4 start, TextBox3/TextBox2
        ' end, TextBox5 milliseconds.
        Main.BatScript.SelectedText = "adb -s " & Main.ConnDevice.Text & " shell input swipe " & Me.TextBox1.Text & " " & TextBox4.Text & " " & TextBox3.Text & " " & TextBox2.Text & " " & TextBox5.Text & vbNewLine &
            "echo 从：" & Me.TextBox1.Text & " " & TextBox4.Text & " 滑动到 " & Me.TextBox3.Text & " " & TextBox2.Text & "，持续 " & TextBox5.Text & " 毫秒" & vbNewLine & vbNewLine
        If Main.AutoDelay.Checked = True Then
            Main.BatScript.SelectedText = "echo 延时1秒" & vbNewLine & "choice /t 1 /d y /n >nul " & vbNewLine & vbNewLine
        End If
        Me.Close()
    End Sub

    Private Sub OperateType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OperateType.SelectedIndexChanged

        If Me.OperateType.SelectedItem.ToString = "点击" Then
            Me.TextBox6.Visible = False
        Else
            Me.TextBox6.Visible = True
        End If
    End Sub

    Private Sub ShowTouch_Click(sender As Object, e As EventArgs) Handles ShowTouch.Click
        ' Value 1 shows the device's touch coordinate overlay for reading points; HideTouch writes
        ' 0.
        runCmd.SC("adb -s " & Main.ConnDevice.Text & " shell settings put system pointer_location  1")
        runCmd.SnackBar(Me, "已开启指针坐标", 3000)

    End Sub

    Private Sub HideTouch_Click(sender As Object, e As EventArgs) Handles HideTouch.Click
        runCmd.SC("adb -s " & Main.ConnDevice.Text & " shell settings put system pointer_location  0")
        runCmd.SnackBar(Me, "已关闭指针坐标", 3000)
    End Sub
End Class
