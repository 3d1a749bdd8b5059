Imports eeResume.eresumeDataSetTableAdapters

Public Class EJobTests

    <Fact>
    Public Sub EditsOnTwoTabsAreSavedInTheirOwnRowsAndNextOpensEWrite()
        ' Set inside the test's own thread and checked only after Run returns.
        Dim shown As Object = Nothing
        Driver.Run(Sub(driver)
                       ' Queued before the menu click, because the menu's ShowDialog call blocks
                       ' until these steps close the dialogs.
                       driver.When(Of eJob)(Sub(form)
                                                form.TabControl1.SelectedIndex = 1
                                                ' Tab 2's Company grid edits the second stored Job
                                                ' row and tab 3's grid edits the third. The
                                                ' read-back below shows this, since the first and
                                                ' fourth rows stay DBNull.
                                                Driver.Type(Driver.Grid(form.TabPage2, "Company"), "Acme Corp")
                                                form.TabControl1.SelectedIndex = 2
                                                Driver.Type(Driver.Grid(form.TabPage3, "Company"), "Beta Inc")
                                                ' Button4 saves both tabs at once, and the one
                                                ' expected message comes from this save.
                                                form.Button4.PerformClick()
                                                Dim jobs As DataTable = Driver.Stored(New JobTableAdapter(), "Job")
                                                Assert.Equal({DBNull.Value, "Acme Corp", "Beta Inc", DBNull.Value}, jobs.Rows.Cast(Of DataRow).Take(4).Select(Function(row) row("Company")))
                                                ' Returning to tab 2 after the save must still show
                                                ' Acme Corp.
                                                form.TabControl1.SelectedIndex = 1
                                                shown = Driver.Grid(form.TabPage2, "Company").Rows(0).Cells(0).Value
                                                ' Button2 must open eWrite; the next queued step
                                                ' closes it so that the menu's dialog call can
                                                ' return.
                                                form.Button2.PerformClick()
                                            End Sub)
                       driver.When(Of eWrite)(Sub(form) form.Close())
                       Dim menu As New eMenu()
                       menu.Show()
                       menu.Button3.PerformClick()
                       Assert.Equal({"保存しました。"}, driver.Messages)
                   End Sub)
        Assert.Equal("Acme Corp", shown)
    End Sub

    ''' <summary>
    ''' Both assists must open modeless: the clicks return, and after DoEvents lets the forms load
    ''' they are found among the open forms.
    ''' </summary>
    <Fact>
    Public Sub AssistsOpenOnlyWithThePasswordAndCopyTheSelectedCells()
        Driver.Run(Sub(driver)
                       Dim form As New eJob()
                       form.Show()
                       form.Button5.PerformClick()
                       form.Button6.PerformClick()
                       Assert.Empty(Application.OpenForms.OfType(Of JobAssist))
                       Assert.Empty(Application.OpenForms.OfType(Of eWord))
                       Assert.Equal({"この機能を利用するにはパスワードが必要です。", "この機能を利用するにはパスワードが必要です。"}, driver.Messages)

                       KKPassword = "OK"
                       form.Button5.PerformClick()
                       form.Button6.PerformClick()
                       Application.DoEvents()
                       Dim assist As JobAssist = Application.OpenForms.OfType(Of JobAssist).Single()
                       ' A copy with no cell selected must not fail; after that, the text of the
                       ' selected cell is copied.
                       assist.DataGridView1.ClearSelection()
                       assist.Button1.PerformClick()
                       assist.DataGridView1.Rows(2).Cells(1).Selected = True
                       assist.Button1.PerformClick()
                       Assert.Equal("Prepared monthly and annual financial statements.", Clipboard.GetText())

                       Dim verbs As eWord = Application.OpenForms.OfType(Of eWord).Single()
                       verbs.DataGridView1.ClearSelection()
                       verbs.Button1.PerformClick()
                       ' The clipboard still holds the job text, so the verb copy with no
                       ' selection changed nothing.
                       Assert.Equal("Prepared monthly and annual financial statements.", Clipboard.GetText())
                       verbs.DataGridView1.Rows(1).Cells(0).Selected = True
                       verbs.Button1.PerformClick()
                       Assert.Equal("developed", Clipboard.GetText())
                   End Sub)
    End Sub
End Class
