''' <summary>
''' Starts the application or its menu form inside Driver.Run, registers a handler through
''' driver.When for the form it expects to appear, checks that form's controls, then closes it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsButtons()
        Dim captions As String() = Nothing
        Driver.Run(Sub(driver)
                       driver.When(Of eMenu)(Sub(menu)
                                                 ' Buttons are sorted by Top, so the expected
                                                 ' captions list reads from top to bottom, whatever
                                                 ' order the controls were added in.
                                                 captions = menu.Controls.OfType(Of Button).OrderBy(Function(b) b.Top).Select(Function(b) b.Text).ToArray()
                                                 menu.Close()
                                             End Sub)
                       Dim application As New eeResume.My.MyApplication()
                       application.Run(New String() {})
                   End Sub)
        Assert.Equal({"基本情報", "学歴・資格", "職歴", "英文履歴書作成", "パスワード入力", "パスワード取得", "終了"}, captions)
    End Sub

    <Fact>
    Public Sub LinkShowsWhereToGetThePassword()
        Driver.Run(Sub(driver)
                       driver.When(Of Link)(Sub(link)
                                                Assert.Equal("https://password.example/", link.LinkLabel1.Text)
                                                link.Close()
                                            End Sub)
                       Dim menu As New eMenu()
                       menu.Show()
                       ' This click is expected to open the Link form that the handler registered
                       ' above inspects.
                       menu.Button6.PerformClick()
                   End Sub)
    End Sub
End Class
