Public Class BasicInfoTests

    <Fact>
    Public Sub EveryButtonSavesTheEditAndNextOpensGakureki()
        Driver.Run(Sub(driver)
                       Dim menu As New eMenu()
                       menu.Show()
                       For Each caption As String In {"保存", "メニュー", "終了", "次へ"}
                           driver.When(Of BasicInfo)(Sub(form)
                                                         Assert.Equal(1, form.DataGridView1.Rows(0).Cells(0).OwningRow.DataBoundItem("ID"))
                                                         Driver.Type(form.DataGridView1, "Taro " & caption)
                                                         form.Controls.OfType(Of Button).Single(Function(b) b.Text = caption).PerformClick()
                                                         form.Close()
                                                     End Sub)
                           If caption = "次へ" Then
                               driver.When(Of Gakureki)(Sub(form) form.Close())
                           End If
                           menu.Button1.PerformClick()
                           Assert.Equal("Taro " & caption, Driver.Stored(New eresumeDataSetTableAdapters.BasicInfoTableAdapter(), "BasicInfo").Rows(0)("Name"))
                       Next
                       Assert.Equal({"保存しました。"}, driver.Messages)
                   End Sub)
    End Sub
End Class
