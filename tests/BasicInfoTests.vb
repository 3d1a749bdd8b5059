''' <summary>
''' Opens BasicInfo from the menu four times in one fresh database, once for each button caption.
''' Each round's queued step first checks that all four grids show what the round before saved,
''' starting from DBNull. It then types the caption into each grid's first cell, clicks the button
''' with that caption and closes the form. Afterwards the stored BasicInfo table must hold a single
''' row with ID 1 and the caption in every column, so every button saves. Only 保存 shows a message,
''' and after 次へ Gakureki must open before it is closed.
''' </summary>
Public Class BasicInfoTests

    <Fact>
    Public Sub EveryButtonSavesTheEditsAndNextOpensGakureki()
        Driver.Run(Sub(driver)
                       Dim menu As New eMenu()
                       menu.Show()
                       Dim previous As Object = DBNull.Value
                       For Each caption As String In {"保存", "メニュー", "終了", "次へ"}
                           driver.When(Of BasicInfo)(Sub(form)
                                                         Dim grids As DataGridView() = {form.DataGridView1, form.DataGridView2, form.DataGridView3, form.DataGridView4}
                                                         Assert.All(grids, Sub(grid) Assert.Equal(previous, grid.Rows(0).Cells(0).Value))
                                                         For Each grid As DataGridView In grids
                                                             Driver.Type(grid, caption)
                                                         Next
                                                         form.Controls.OfType(Of Button).Single(Function(b) b.Text = caption).PerformClick()
                                                         form.Close()
                                                     End Sub)
                           If caption = "次へ" Then
                               driver.When(Of Gakureki)(Sub(form) form.Close())
                           End If
                           menu.Button1.PerformClick()
                           Dim stored As DataTable = Driver.Stored(New eresumeDataSetTableAdapters.BasicInfoTableAdapter(), "BasicInfo")
                           Assert.Equal({1, caption, caption, caption, caption}, stored.Rows.Cast(Of DataRow).Single().ItemArray)
                           previous = caption
                       Next
                       Assert.Equal({"保存しました。"}, driver.Messages)
                   End Sub)
    End Sub
End Class
