Partial Public Class eJob
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads only the Job row whose ID is the selected tab index plus one, so the first tab (index
    ''' 0) gets ID 1.
    ''' </summary>
    Private Sub eJob_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '選択中のタブの職歴を読み込む
        Me.JobTableAdapter.FillByID(Me.EresumeDataSet.Job, TabControl1.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' The refill uses the same index-plus-one ID as the load handler, so moving from index 1 to
    ''' index 2 saves the edits to row 2, then loads row 3.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        '先に修正内容を保存する必要あり
        Me.JobTableAdapter.Update(Me.EresumeDataSet.Job)

        ' Every grid binds to JobBindingSource over the one Job table, so
        ' tab N shows Job row N once it is loaded alone.
        Me.JobTableAdapter.FillByID(Me.EresumeDataSet.Job, TabControl1.SelectedIndex + 1)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Saves edits to the loaded row without closing, so the user stays on the same tab.
        Me.JobTableAdapter.Update(Me.EresumeDataSet.Job)

        MsgBox("保存しました。", MsgBoxStyle.OkOnly, "ええレジメ")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'メニューボタン
        Me.JobTableAdapter.Update(Me.EresumeDataSet.Job)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '次へボタン。保存して閉じ、英文履歴書作成を呼ぶ
        Me.JobTableAdapter.Update(Me.EresumeDataSet.Job)
        ' The form is closed before eWrite opens as a modal dialog, so this handler returns only
        ' once that dialog is dismissed.
        Me.Close()
        eWrite.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '終了ボタン
        Me.JobTableAdapter.Update(Me.EresumeDataSet.Job)
        ' Same save-then-close steps as the menu button; the two handlers differ only in their
        ' button.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the exact string "OK" in KKPassword unlocks the assist; any other value shows the
    ''' message instead.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        '英文職歴アシストボタン。パスが一致（"OK"）であればアシストが起動する
        If KKPassword = "OK" Then
            ' Show opens the assist modelessly, so this form stays usable beside it.
            JobAssist.Show()
        Else
            MsgBox("この機能を利用するにはパスワードが必要です。", MsgBoxStyle.OkOnly, "ええレジメ")
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        '英語動詞アシストボタン。パスが一致（"OK"）であればアシストが起動する
        If KKPassword = "OK" Then
            eWord.Show()
        Else
            MsgBox("この機能を利用するにはパスワードが必要です。", MsgBoxStyle.OkOnly, "ええレジメ")
        End If
    End Sub

End Class
