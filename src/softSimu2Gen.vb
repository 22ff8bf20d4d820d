' Inserts adb command lines for one package operation, chosen in OperateType, into Main's
' BatScript at its current selection, targeting the device in Main.ConnDevice. Each branch adds an
' echo line, then a one-second choice delay if Main.AutoDelay is checked, then closes the form.
' Option Compare Text makes the name comparisons case-insensitive.
Option Compare Text

Public Class softSimu2Gen
    ''' <summary>
    ''' With no item selected, SelectedItem is Nothing and ToString throws; an unmatched name
    ''' inserts nothing and leaves the form open.
    ''' </summary>
    Private Sub SaveOne_Click(sender As Object, e As EventArgs) Handles SaveOne.Click
        Dim type As String
        type = Me.OperateType.SelectedItem.ToString
        If type = "启动软件" Then
            Main.BatScript.SelectedText = "adb -s " + Main.ConnDevice.Text + " shell monkey -p " + pkg.Text + " -c android.intent.category.LAUNCHER 1" + vbCrLf + "echo 启动活动：" + pkg.Text + vbCrLf + vbCrLf
            If Main.AutoDelay.Checked = True Then
                ' Setting SelectedText again inserts after the earlier text, since the first
                ' assignment leaves the caret at its end.
                Main.BatScript.SelectedText = "echo 延时1秒" + vbCrLf + "choice /t 1 /d y /n >nul " + vbCrLf + vbCrLf
            End If
            Me.Close()
        ElseIf type = "启动活动" Then
            Main.BatScript.SelectedText = "adb -s " + Main.ConnDevice.Text + " shell am start -n " + pkg.Text + vbCrLf + "echo 启动活动：" + pkg.Text + vbCrLf + vbCrLf
            If Main.AutoDelay.Checked = True Then
                Main.BatScript.SelectedText = "echo 延时1秒" + vbCrLf + "choice /t 1 /d y /n >nul " + vbCrLf + vbCrLf
            End If
            Me.Close()
        ElseIf type = "强行停止" Then
            ' Device emu1 and package com.x give "adb -s emu1 shell am force-stop com.x".
            Main.BatScript.SelectedText = "adb -s " + Main.ConnDevice.Text + " shell am force-stop " + pkg.Text + vbCrLf + "echo 强制停止：" + pkg.Text + vbCrLf + vbCrLf
            If Main.AutoDelay.Checked = True Then
                Main.BatScript.SelectedText = "echo 延时1秒" + vbCrLf + "choice /t 1 /d y /n >nul " + vbCrLf + vbCrLf
            End If
            Me.Close()
        ElseIf type = "卸载软件" Then
            Main.BatScript.SelectedText = "adb -s " + Main.ConnDevice.Text + " shell pm uninstall " + pkg.Text + vbCrLf + "echo 卸载软件：" + pkg.Text + vbCrLf + vbCrLf
            If Main.AutoDelay.Checked = True Then
                Main.BatScript.SelectedText = "echo 延时1秒" + vbCrLf + "choice /t 1 /d y /n >nul " + vbCrLf + vbCrLf
            End If
            Me.Close()
        End If
    End Sub

    Private Sub OperateType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OperateType.SelectedIndexChanged
        Dim type As String
        type = Me.OperateType.SelectedItem.ToString
        ' The am start -n command built in SaveOne_Click takes a package/activity component, so
        ' the hint asks for that form.
        If type = "启动活动" Then
            pkg.Hint = "包名/活动"
        Else
            pkg.Hint = "包名"
        End If
    End Sub

    Private Sub softSimu2Gen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
