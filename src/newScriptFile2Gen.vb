' Builds a batch-script header from the name, author and date fields, then saves it as a .bat in
' the Script folder beside the executable, never overwriting an existing file.
Imports MaterialSkin
Public Class newScriptFile2Gen

    Private Sub newScriptFile2Gen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The current date and time become editable text that is echoed in the header.
        TextBox3.Text = Now()
    End Sub

    Private Sub CreateNew_Click(sender As Object, e As EventArgs) Handles CreateNew.Click
        ' chcp 65001 switches the console to UTF-8 so the echoed Chinese text matches the file
        ' written below.
        TextBox4.Text = "chcp 65001
@echo off 
echo 脚本名称[" & TextBox1.Text & "]
echo 作者[" & TextBox2.Text & "]
echo 创建日期[" & TextBox3.Text & "]

rem ======= 请从以下位置开始编辑脚本 =======

"
        Dim BatFile As String = Application.StartupPath & "\Script\" & TextBox1.Text & ".bat"
        ' If the file already exists, only a snackbar appears and the form stays open for a new
        ' name.
        If IO.File.Exists(BatFile) Then
            runCmd.SnackBar(Me, "文件已存在！", 3000)
        Else
            IO.File.WriteAllText(BatFile, TextBox4.Text)
            runCmd.Msgbox2(Me, "完成", "已在Script目录下保存了脚本！", "确定", False, "取消")
            ' The main form's file list is refreshed so the new script shows up.
            Main.FileBat.Refresh()
            Me.Close()
        End If

    End Sub

End Class
