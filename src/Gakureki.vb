''' <summary>
''' A data-entry form that edits education and qualification rows of a typed dataset through table
''' adapters. Load fills the tables, then reloads the table belonging to the selected tab. Each tab
''' change first writes pending edits in both tables back with Update, then reloads by tab index.
''' Education serves tabs 0 to 2 through separate FillBy queries, and Qualification serves tab 3.
''' The save, close and next buttons all write both tables before acting, and the assist button
''' opens only when a shared password flag matches.
''' </summary>
Public Class Gakureki

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Gakureki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '語蔵を初期表示するためにタブインデックスを0にしてLoad内でFillをするようにした

        Me.QualificationTableAdapter.Fill(Me.EresumeDataSet.Qualification)

        Me.PasswordTableAdapter.Fill(Me.EresumeDataSet.Password)
        Me.EducationTableAdapter.Fill(Me.EresumeDataSet.Education)


        ' Mirrors the tab switch handler so the opening tab shows its own rows. For example, with
        ' SelectedIndex 0 the Education table is reloaded by FillBy1 after the full Fill above.
        ' Any index outside 0 to 3 keeps the full fills.
        Select Case TabControl1.SelectedIndex
            Case 0
                Me.EducationTableAdapter.FillBy1(Me.EresumeDataSet.Education)

            Case 1
                Me.EducationTableAdapter.FillBy2(Me.EresumeDataSet.Education)

            Case 2
                Me.EducationTableAdapter.FillBy3(Me.EresumeDataSet.Education)

            Case 3
                Me.QualificationTableAdapter.Fill(Me.EresumeDataSet.Qualification)
        End Select



    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub FillBy1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillBy1ToolStripButton.Click
        Try
            Me.EducationTableAdapter.FillBy1(Me.EresumeDataSet.Education)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        '先に修正内容を保存する必要あり
        Me.QualificationTableAdapter.Update(Me.EresumeDataSet.Qualification)
        ' Both tables are saved before the reload, so edits made on the previous tab reach the
        ' database before the table is filled again from it.
        Me.EducationTableAdapter.Update(Me.EresumeDataSet.Education)

        Select Case TabControl1.SelectedIndex
            Case 0
                Me.EducationTableAdapter.FillBy1(Me.EresumeDataSet.Education)

            Case 1
                Me.EducationTableAdapter.FillBy2(Me.EresumeDataSet.Education)

            Case 2
                Me.EducationTableAdapter.FillBy3(Me.EresumeDataSet.Education)

            Case 3
                Me.QualificationTableAdapter.Fill(Me.EresumeDataSet.Qualification)
        End Select
    End Sub

    Private Sub TabControl1_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.TabIndexChanged
    End Sub

    ''' <summary>
    ''' Saves without closing and confirms with a message box.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.QualificationTableAdapter.Update(Me.EresumeDataSet.Qualification)
        Me.EducationTableAdapter.Update(Me.EresumeDataSet.Education)

        MsgBox("保存しました。", MsgBoxStyle.OkOnly, "ええレジメ")


    End Sub

    ''' <summary>
    ''' Button1 and Button3 both save the two tables and then close the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.QualificationTableAdapter.Update(Me.EresumeDataSet.Qualification)
        Me.EducationTableAdapter.Update(Me.EresumeDataSet.Education)

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '次へボタン。
        Me.QualificationTableAdapter.Update(Me.EresumeDataSet.Qualification)
        Me.EducationTableAdapter.Update(Me.EresumeDataSet.Education)

        Me.Close()
        ' eJob is opened as a dialog only after the save above, so it works from data already
        ' written back.
        eJob.ShowDialog()

    End Sub

    ''' <summary>
    ''' Only the exact value "OK" opens the assist. Any other value, including one never set, shows
    ''' the password-required message instead.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        '学部英語アシストボタン
        '学部英語アシストはパスワードを要求する為パスが一致（"OK"）であればアシストが起動する。
        If KKPassword = "OK" Then
            '学歴アシストを起動
            MajorAssist.Show()
        Else
            '不一致の場合　ダイアログ表示
            MsgBox("この機能を利用するにはパスワードが必要です。", MsgBoxStyle.OkOnly, "ええレジメ")

        End If


    End Sub

    Private Sub QualificationBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QualificationBindingSource.CurrentChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '終了ボタン
        Me.QualificationTableAdapter.Update(Me.EresumeDataSet.Qualification)
        Me.EducationTableAdapter.Update(Me.EresumeDataSet.Education)

        Me.Close()


    End Sub


End Class
