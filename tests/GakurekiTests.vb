Imports eeResume.eresumeDataSetTableAdapters

Public Class GakurekiTests

    <Fact>
    Public Sub TabsShowTheirRowsKeepEditsAndNextOpensEJob()
        Dim shown As New List(Of Object)
        Driver.Run(Sub(driver)
                       ' Sets every stored Education row to School plus its ID, for example School
                       ' 1 for ID 1, so each grid shows which row it is bound to.
                       Driver.Store(New EducationTableAdapter(), "Education", Sub(table)
                                                                                  For Each row As DataRow In table.Rows
                                                                                      row("Education") = "School " & row("ID")
                                                                                  Next
                                                                              End Sub)
                       driver.When(Of Gakureki)(Sub(form)
                                                    ' The first tab's grid must show the row with ID 1.
                                                    shown.Add(form.DataGridView1.Rows(0).Cells(0).Value)
                                                    form.TabControl1.SelectedIndex = 1
                                                    ' This edit is not saved yet, and switching tabs
                                                    ' must keep it.
                                                    Driver.Type(form.DataGridView2, "Edited 2")
                                                    form.TabControl1.SelectedIndex = 2
                                                    ' DataGridView7 on the third tab shows the row with
                                                    ' ID 3.
                                                    shown.Add(form.DataGridView7.Rows(0).Cells(0).Value)
                                                    form.TabControl1.SelectedIndex = 1
                                                    ' Back on the second tab, DataGridView2 must still
                                                    ' hold the unsaved edit.
                                                    shown.Add(form.DataGridView2.Rows(0).Cells(0).Value)
                                                    form.TabControl1.SelectedIndex = 3
                                                    ' DataGridView10 on the fourth tab edits
                                                    ' Qualification1 of the first Qualification row.
                                                    Driver.Type(form.DataGridView10, "TOEIC 900")
                                                    ' A single click of Button4 saves both tables, and
                                                    ' both edits are then read back from the database:
                                                    ' the second Education row and the first
                                                    ' Qualification row.
                                                    form.Button4.PerformClick()
                                                    Assert.Equal("Edited 2", Driver.Stored(New EducationTableAdapter(), "Education").Rows(1)("Education"))
                                                    Assert.Equal("TOEIC 900", Driver.Stored(New QualificationTableAdapter(), "Qualification").Rows(0)("Qualification1"))
                                                    ' Button2 must open eJob, which the step queued
                                                    ' below closes so that the menu's dialog call
                                                    ' returns.
                                                    form.Button2.PerformClick()
                                                End Sub)
                       driver.When(Of eJob)(Sub(form) form.Close())
                       Dim menu As New eMenu()
                       menu.Show()
                       menu.Button2.PerformClick()
                       ' The values appear in the order they were read: ID 1, then ID 3, then the
                       ' kept edit.
                       Assert.Equal({"School 1", "School 3", "Edited 2"}, shown)
                       Assert.Equal({"保存しました。"}, driver.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MajorAssistOpensOnlyWithThePasswordAndCopiesTheSelectedCells()
        Driver.Run(Sub(driver)
                       Dim form As Gakureki = New Gakureki()
                       form.Show()
                       form.Button5.PerformClick()
                       Assert.Empty(Application.OpenForms.OfType(Of MajorAssist))
                       Assert.Equal({"この機能を利用するにはパスワードが必要です。"}, driver.Messages)
                       KKPassword = "OK"
                       form.Button5.PerformClick()
                       Application.DoEvents()
                       Dim assist As MajorAssist = Application.OpenForms.OfType(Of MajorAssist).Single()
                       ' The new database comes with six Major rows, and the second row's second
                       ' column holds the English name of the major.
                       Assert.Equal(6, assist.EresumeDataSet.Major.Rows.Count)
                       Assert.Equal("Faculty of Law", assist.DataGridView1.Rows(1).Cells(1).Value)
                       ' A copy with no cell selected must not fail; after that, the text of the
                       ' selected cell is copied.
                       assist.DataGridView1.ClearSelection()
                       assist.Button1.PerformClick()
                       assist.DataGridView1.Rows(1).Cells(1).Selected = True
                       assist.Button1.PerformClick()
                       Assert.Equal("Faculty of Law", Clipboard.GetText())
                   End Sub)
    End Sub
End Class
