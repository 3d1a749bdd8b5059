''' <summary>
''' Checks the typed password against every row that the Password table adapter loads. A non-empty,
''' exact, case-sensitive match sets KKPassword to "OK" and closes the dialog. Any other entry shows
''' the mismatch message and leaves the dialog open.
''' </summary>
Public Class Password

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'OKは入力されたパスワードを登録済みのパスワードと照合し、一致すればアシストと履歴書作成を利用可能にする
        Me.PasswordTableAdapter.Fill(Me.EresumeDataSet.Password)
        For Each row As DataRow In Me.EresumeDataSet.Password.Rows
            If TextBox1.Text <> "" AndAlso row("Password").Equals(TextBox1.Text) Then
                KKPassword = "OK"
                Me.Close()
                Exit Sub
            End If
        Next
        '不一致の場合　ダイアログ表示
        MsgBox("パスワードが違います。", MsgBoxStyle.OkOnly, "ええレジメ")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
