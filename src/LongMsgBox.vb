Imports MaterialSkin

Public Class LongMsgBox


    ''' <summary>
    ''' Despite its name, WipeApk only closes this dialog; nothing is wiped.
    ''' </summary>
    Private Sub WipeApk_Click(sender As Object, e As EventArgs) Handles WipeApk.Click
        Me.Close()

    End Sub

    Private Sub LongMsgBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
