Imports MaterialSkin

Public Class LongMsgBox


    ''' <summary>
    ''' Clicking the close button closes this form directly, with no confirmation or cleanup step.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()

    End Sub

    Private Sub LongMsgBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
