''' <summary>
''' Form for editing the BasicInfo table: rows are loaded into the dataset on open, and each of four
''' buttons writes edits back through the table adapter, after which three buttons close the form
''' and one then opens Gakureki.
''' </summary>
Public Class BasicInfo

    Private Sub BasicInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every Update below writes back only what this Fill loaded and the user changed.
        Me.BasicInfoTableAdapter.Fill(Me.EresumeDataSet.BasicInfo)

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '保存してもその場で閉じない
        Me.BasicInfoTableAdapter.Update(Me.EresumeDataSet.BasicInfo)
        MsgBox("保存しました。", , "ええレジメ")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        '次へは保存して閉じ、次を呼ぶ
        Me.BasicInfoTableAdapter.Update(Me.EresumeDataSet.BasicInfo)
        Me.Close()
        ' Gakureki opens modally, so this handler does not return until it is closed.
        Gakureki.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '戻るは保存して閉じ、戻る
        Me.BasicInfoTableAdapter.Update(Me.EresumeDataSet.BasicInfo)
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler runs the same save-then-close steps as Button1.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '終了は保存して終了
        Me.BasicInfoTableAdapter.Update(Me.EresumeDataSet.BasicInfo)
        Me.Close()
    End Sub

End Class
