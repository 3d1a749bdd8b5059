Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsButtons()
        Dim captions As String() = Nothing
        Using driver As New Driver()
            driver.When(Of eMenu)(Sub(menu)
                                      captions = menu.Controls.OfType(Of Button).OrderBy(Function(b) b.Top).Select(Function(b) b.Text).ToArray()
                                      menu.Close()
                                  End Sub)
            Dim application As New eeResume.My.MyApplication()
            application.Run(New String() {})
        End Using
        Assert.Equal({"基本情報", "学歴・資格", "職歴", "英文履歴書作成", "パスワード入力", "パスワード取得", "終了"}, captions)
    End Sub
End Class
