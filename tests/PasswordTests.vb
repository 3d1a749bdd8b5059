Imports eeResume.eresumeDataSetTableAdapters

Public Class PasswordTests

    <Fact>
    Public Sub OnlyAStoredPasswordUnlocks()
        Driver.Run(Sub(driver)
                       ' Stores one row whose password is secret, with its ID given as Nothing.
                       Driver.Store(New PasswordTableAdapter(), "Password", Sub(table) table.Rows.Add(Nothing, "secret"))
                       driver.When(Of Password)(Sub(form)
                                                    ' A wrong entry and an empty one each produce the
                                                    ' mismatch message, which accounts for the two
                                                    ' messages expected at the end.
                                                    For Each entry As String In {"wrong", ""}
                                                        form.TextBox1.Text = entry
                                                        form.Button1.PerformClick()
                                                    Next
                                                    ' Neither failed attempt unlocks anything.
                                                    Assert.Null(KKPassword)
                                                    form.TextBox1.Text = "secret"
                                                    ' The match closes the dialog, so the menu's
                                                    ' ShowDialog call returns.
                                                    form.Button1.PerformClick()
                                                End Sub)
                       Dim menu As New eMenu()
                       menu.Show()
                       menu.Button5.PerformClick()
                       Assert.Equal("OK", KKPassword)
                       Assert.Equal({"パスワードが違います。", "パスワードが違います。"}, driver.Messages)
                   End Sub)
    End Sub
End Class
