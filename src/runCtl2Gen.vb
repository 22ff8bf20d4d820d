''' <summary>
''' Inserts generated batch-script snippets, a counted loop or a delay, into Main's BatScript editor
''' at its current selection and then closes. TextBox1 supplies the loop's variable and label name,
''' TextBox2 the loop count, and TextBox6 the delay in seconds.
''' </summary>
Public Class runCtl2Gen

    Private Sub LoopOK_Click(sender As Object, e As EventArgs) Handles LoopOK.Click
        If Not IsNumeric(TextBox2.Text) Then
            runCmd.Msgbox2(Me, "ERROR", "循环次数必须是数字！", "确定", False, "取消")
            Exit Sub
        End If
        ' The count is incremented so the exit test fires one step past the count. For input 3,
        ' the counter takes the values 1, 2 and 3 and echoes each time, then reaches 4 and jumps
        ' to the label named twice, such as "ii".
        Dim times As Integer = CInt(TextBox2.Text) + 1
        Main.BatScript.SelectedText = "set " & TextBox1.Text & "=0" & vbNewLine &
                                    ":" & TextBox1.Text & vbNewLine &
                                    "set /a " & TextBox1.Text & "+=1" & vbNewLine &
                                    "If %" & TextBox1.Text & "%==" & times.ToString & " goto  " & TextBox1.Text & TextBox1.Text & vbNewLine &
                                    "echo 第 %" & TextBox1.Text & "% 次循环" & vbNewLine & vbNewLine &
                                    "goto " & TextBox1.Text & vbNewLine &
                                    ":" & TextBox1.Text & TextBox1.Text & vbNewLine

        ' When AutoDelay is checked, a one-second pause is written after the loop.
        If Main.AutoDelay.Checked Then
            Main.BatScript.SelectedText = "echo 延时1秒" & vbNewLine &
                                          "choice /t 1 /d y /n >nul " & vbNewLine & vbNewLine
        End If
        Close()
    End Sub

    Private Sub DelayOK_Click(sender As Object, e As EventArgs) Handles DelayOK.Click
        ' choice with /t N /d y picks the default after N seconds, which works as a silent delay
        ' because of >nul.
        Main.BatScript.SelectedText = "echo 延时" & TextBox6.Text & "秒" & vbNewLine &
                                          "choice /t " & TextBox6.Text & " /d y /n >nul " & vbNewLine & vbNewLine
        Close()
    End Sub

    Private Sub runCtl2Gen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Width = 450
        Height = 300
    End Sub
End Class
