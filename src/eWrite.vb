''' <summary>
''' Button4 opens eText modally only when KKPassword equals "OK", then closes this form once that
''' dialog returns; otherwise it shows a message saying a password is required. Button1 simply
''' closes the form.
''' </summary>
Public Class eWrite

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If KKPassword = "OK" Then
            'OKだったら呼ぶ
            eText.ShowDialog()
            Me.Close()
        Else
            MsgBox("この機能を利用するにはパスワードが必要です。")
        End If
    End Sub

    Private Sub eWrite_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
