''' <summary>
''' Opens each editing, resume, password and link form as a modal dialog through its default
''' instance, so the menu takes no other click until that form closes. The last button closes the
''' menu itself. No state is kept here; each button only hands control to its form and waits.
''' </summary>
Public Class eMenu

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '基本情報の編集
        BasicInfo.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        '学歴・資格の編集
        Gakureki.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '職歴の編集
        eJob.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '英文履歴書の作成
        eWrite.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'パスワード入力
        Password.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        'パスワード取得先の表示
        Link.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        '終了
        Me.Close()
    End Sub
End Class
