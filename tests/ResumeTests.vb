Imports eeResume.eresumeDataSetTableAdapters

Public Class ResumeTests

    <Fact>
    Public Sub WithoutThePasswordNoResumeIsMade()
        Driver.Run(Sub(driver)
                       Dim form As New eWrite()
                       form.Show()
                       ' With KKPassword unset, Button4 shows the password message and opens no
                       ' eText.
                       form.Button4.PerformClick()
                       Assert.Empty(Application.OpenForms.OfType(Of eText))
                       Assert.Equal({"この機能を利用するにはパスワードが必要です。"}, driver.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TheResumeIsLaidOutFromTheDatabaseAndSavedAsRichText()
        Dim text As String = Nothing
        Dim saved As String = Nothing
        Driver.Run(Sub(driver)
                       ' Overwrites the first BasicInfo row of the new database, keeping its ID at
                       ' 1.
                       Driver.Store(New BasicInfoTableAdapter(), "BasicInfo", Sub(table) table.Rows(0).ItemArray = {1, "Taro Yamada", "1-1-1 Shinagawa-ku, Tokyo", "03-1234-5678", "taro@example.com"})
                       Driver.Store(New JobTableAdapter(), "Job", Sub(table)
                                                                      table.Rows(0).ItemArray = {1, "2010", "2015", "Acme Corp", "Sales Manager", "Led a team of five.", "Grew sales by 20%."}
                                                                      ' The third Job row has no End, which the expected
                                                                      ' text shows as 2015 followed by a dash and nothing
                                                                      ' after it.
                                                                      table.Rows(2).ItemArray = {3, "2015", Nothing, "Beta Inc", "Director", "Opened two offices."}
                                                                  End Sub)
                       Driver.Store(New EducationTableAdapter(), "Education", Sub(table) table.Rows(0).ItemArray = {1, "Keio University", "Bachelor of Economics", "2010"})
                       Driver.Store(New QualificationTableAdapter(), "Qualification", Sub(table) table.Rows(0).ItemArray = {1, "TOEIC 900", "Driver's license"})
                       KKPassword = "OK"
                       ' The file is written in the test's temporary folder, which Run deletes
                       ' afterwards.
                       Dim file As String = IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "myresume.doc")
                       ' The steps are queued in order. eWrite builds the resume, then eText keeps
                       ' its text and clicks save. The save dialog's step, running on its own
                       ' timer while eText's step waits inside the dialog, then types the path and
                       ' clicks Save.
                       driver.When(Of eWrite)(Sub(form) form.Button4.PerformClick())
                       driver.When(Of eText)(Sub(form)
                                                 text = form.RichTextBox1.Text
                                                 form.Button1.PerformClick()
                                                 form.Close()
                                             End Sub)
                       driver.When("DialogForm", Sub(dialog)
                                                     ' The save dialog proposes myresume.doc, and the
                                                     ' full path replaces that name.
                                                     dialog.Controls.OfType(Of ComboBox).Single(Function(box) box.Text = "myresume.doc").Text = file
                                                     dialog.Controls.OfType(Of Button).Single(Function(button) button.Text = "Save").PerformClick()
                                                 End Sub)
                       Dim menu As New eMenu()
                       menu.Show()
                       menu.Button4.PerformClick()
                       saved = IO.File.ReadAllText(file)
                       ' The messages come from the start of generation, its end and the save, in
                       ' that order.
                       Assert.Equal({"履歴書生成を開始します。多少時間がかかることがあります。", "生成されました。保存をクリックし、Microsoft WordやGoogle Document等でご編集ください。", "保存されました。"}, driver.Messages)
                   End Sub)
        ' Empty lines are dropped before the comparison. Titles are padded so that each job's
        ' title line is 70 characters long. For example, Sales Manager is 13 characters, plus 46
        ' spaces, plus 11 for 2010 - 2015, while Director is 8 plus 55 plus 7. The unset second
        ' Job row adds no lines.
        Assert.Equal({"Taro Yamada", "1-1-1 Shinagawa-ku, Tokyo", "TEL: 03-1234-5678", "taro@example.com", "- Experience -",
                      "Acme Corp", "Sales Manager" & Space(46) & "2010 - 2015", "- Led a team of five.", "- Grew sales by 20%.",
                      "Beta Inc", "Director" & Space(55) & "2015 - ", "- Opened two offices.",
                      "- Education -", "Bachelor of Economics", "Keio University, 2010",
                      "- Qualification -", "TOEIC 900", "Driver's license"},
                     text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries))
        ' The saved file holds rich text, even though its name ends in .doc.
        Assert.StartsWith("{\rtf", saved)
        Assert.Contains("Taro Yamada", saved)
        Assert.Contains("Opened two offices.", saved)
    End Sub
End Class
