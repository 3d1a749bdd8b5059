' Builds a formatted résumé in RichTextBox1 when the form loads, and saves it to a file when
' Button1 is clicked. The load handler opens one OleDb connection to an Access database and fills
' a single DataSet with four tables in turn: BasicInfo, Job, Education and Qualification. Each
' piece of text is appended at the end of the box. It is then styled by finding it with
' LastIndexOf, selecting it, and setting SelectionFont and SelectionAlignment. The box is empty
' until the load handler has run, so saving depends on it having finished.
Imports System.Data.OleDb
Public Class eText
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim saveDialog As New SaveFileDialog
        With saveDialog
            .FileName = "myresume.doc"
            .InitialDirectory = "C:\"
            .Filter = "Docファイル(*.doc;*.doc)|*.doc;*.doc|すべてのファイル(*.*)|*.*"
            ' FilterIndex is 1-based, so 2 preselects the all-files filter rather than the .doc
            ' filter.
            .FilterIndex = 2
            .Title = "保存先のファイルを選択してください"
            .RestoreDirectory = True
            .OverwritePrompt = True
            .CheckPathExists = True
        End With
        If saveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' RichNoOleObjs writes the box's contents as RTF without embedded OLE objects,
            ' whatever extension the chosen name has.
            Me.RichTextBox1.SaveFile(saveDialog.FileName, RichTextBoxStreamType.RichNoOleObjs)
            MsgBox("保存されました。", vbOKOnly, "ええレジメ")
        End If
    End Sub

    Private Sub eText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dst As DataSet, table As DataTable
        Dim connection As OleDbConnection, I As Integer, J As Integer, jLen As Integer
        MsgBox("履歴書生成を開始します。多少時間がかかることがあります。")
        connection = New OleDbConnection
        ' The one DataSet collects every table under its own name (t_BasicInfo, t_Job and so on),
        ' and table is repointed after each Fill.
        dst = New DataSet("BasicInfo")
        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\eresume.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' The connection is opened here and reused by every adapter below; Fill leaves an already
        ' open connection open.
        connection.Open()
        Me.RichTextBox1.AppendText(vbCrLf)

        '************基本情報*******************
        Dim adapter As OleDbDataAdapter = New OleDbDataAdapter("Select * from BasicInfo", connection)
        adapter.Fill(dst, "t_BasicInfo")
        table = dst.Tables("t_BasicInfo")

        ' Column 1 of the first BasicInfo row becomes the 18-point bold, centered top line.
        ' A field left empty is null; & "" reads it as empty text.
        Me.RichTextBox1.AppendText(table.Rows(0).Item(1) & "")
        Dim strChk As String = table.Rows(0).Item(1) & ""
        ' The text was just appended at the end, so its last occurrence is the new copy, and
        ' selecting it lets the font and alignment below style only that span.
        Dim intPoint As Integer = RichTextBox1.Text.LastIndexOf(strChk)
        If intPoint > -1 Then
            RichTextBox1.SelectionStart = intPoint
            RichTextBox1.SelectionLength = strChk.Length
        End If

        RichTextBox1.SelectionFont = New Font("Arial", 18, FontStyle.Bold)
        ' SelectionAlignment acts on whole paragraphs, so the centering covers the paragraph
        ' holding the selected text.
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)

        Me.RichTextBox1.AppendText(table.Rows(0).Item(2) & "")

        strChk = table.Rows(0).Item(2) & ""
        intPoint = RichTextBox1.Text.LastIndexOf(strChk)
        If intPoint > -1 Then
            RichTextBox1.SelectionStart = intPoint
            RichTextBox1.SelectionLength = strChk.Length
        End If

        RichTextBox1.SelectionFont = New Font("Arial", 10, FontStyle.Regular)
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.AppendText(vbCrLf)

        ' The fixed prefix is included in strChk too, so the search finds exactly the line
        ' appended here.
        Me.RichTextBox1.AppendText("TEL: " & table.Rows(0).Item(3))

        strChk = "TEL: " & table.Rows(0).Item(3)
        intPoint = RichTextBox1.Text.LastIndexOf(strChk)
        If intPoint > -1 Then
            RichTextBox1.SelectionStart = intPoint
            RichTextBox1.SelectionLength = strChk.Length
        End If

        RichTextBox1.SelectionFont = New Font("Arial", 10, FontStyle.Regular)
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.AppendText(vbCrLf)

        Me.RichTextBox1.AppendText(table.Rows(0).Item(4) & "")

        strChk = table.Rows(0).Item(4) & ""
        intPoint = RichTextBox1.Text.LastIndexOf(strChk)
        If intPoint > -1 Then
            RichTextBox1.SelectionStart = intPoint
            RichTextBox1.SelectionLength = strChk.Length
        End If

        RichTextBox1.SelectionFont = New Font("Arial", 10, FontStyle.Regular)
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)


        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)

        Me.RichTextBox1.AppendText("- Experience -")

        strChk = "- Experience -"
        intPoint = RichTextBox1.Text.LastIndexOf(strChk)
        If intPoint > -1 Then
            RichTextBox1.SelectionStart = intPoint
            RichTextBox1.SelectionLength = strChk.Length
        End If

        RichTextBox1.SelectionFont = New Font("Arial", 16, FontStyle.Bold)
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)

        '*************職歴**************

        adapter = New OleDbDataAdapter("Select * from Job", connection)

        adapter.Fill(dst, "t_Job")
        table = dst.Tables("t_Job")
        ' Exactly ten Job rows are read, so the table must hold at least ten rows or Rows(I)
        ' throws; rows whose column 3 is null are skipped.
        For I = 0 To 9
            If Not IsDBNull(table.Rows(I).Item(3)) Then

                Me.RichTextBox1.AppendText(table.Rows(I).Item(3))

                strChk = table.Rows(I).Item(3)
                intPoint = RichTextBox1.Text.LastIndexOf(strChk)
                If intPoint > -1 Then
                    RichTextBox1.SelectionStart = intPoint
                    RichTextBox1.SelectionLength = strChk.Length
                End If

                RichTextBox1.SelectionFont = New Font("Arial", 12, FontStyle.Bold)
                Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
                Me.RichTextBox1.AppendText(vbCrLf)

                ' Column 4 starts a line that is followed by space padding and then the column 1
                ' to column 2 range on the same line.
                Me.RichTextBox1.AppendText(table.Rows(I).Item(4) & "")

                strChk = table.Rows(I).Item(4) & ""
                intPoint = RichTextBox1.Text.LastIndexOf(strChk)
                If intPoint > -1 Then
                    RichTextBox1.SelectionStart = intPoint
                    RichTextBox1.SelectionLength = strChk.Length
                End If

                RichTextBox1.SelectionFont = New Font("Arial", 12, FontStyle.Bold)
                Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Left

                ' Measures the full line so that it can be padded to 70 characters. For example,
                ' column 4 "Acme" with "2010" and "2015" gives 4 + 4 + 3 + 4 = 15, so 55 spaces
                ' follow; at 70 characters or more no spaces are added.
                jLen = Len(table.Rows(I).Item(4) & table.Rows(I).Item(1) & " - " & table.Rows(I).Item(2))


                jLen = 70 - jLen
                J = 1
                Do While J <= jLen

                    Me.RichTextBox1.AppendText(" ")
                    J = J + 1
                    ' After 999 spaces J becomes 1000, and resetting J to 2 with jLen 1 makes the
                    ' loop condition false, which ends the padding.
                    If J = 1000 Then
                        J = 2
                        jLen = 1
                    End If
                Loop

                Me.RichTextBox1.AppendText(table.Rows(I).Item(1) & "")
                Me.RichTextBox1.AppendText(" - ")
                Me.RichTextBox1.AppendText(table.Rows(I).Item(2) & "")


                ' This rebuilds the same "start - end" text appended just above, so the search
                ' selects only the range and not the padding.
                strChk = table.Rows(I).Item(1) + " - " + table.Rows(I).Item(2)
                intPoint = RichTextBox1.Text.LastIndexOf(strChk)
                If intPoint > -1 Then
                    RichTextBox1.SelectionStart = intPoint
                    RichTextBox1.SelectionLength = strChk.Length
                End If

                RichTextBox1.SelectionFont = New Font("Arial", 12, FontStyle.Bold)
                Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
                Me.RichTextBox1.AppendText(vbCrLf)
                Me.RichTextBox1.AppendText(vbCrLf)


                ' Columns 5 through 19 (15 columns) of the job row hold bullet entries, and each
                ' non-null one becomes its own "- " line.
                J = 0
                Do While J < 15
                    If Not IsDBNull(table.Rows(I).Item(5 + J)) Then
                        Me.RichTextBox1.AppendText("- " + table.Rows(I).Item(5 + J))
                        Me.RichTextBox1.AppendText(vbCrLf)
                    End If
                    J = J + 1
                Loop
                Me.RichTextBox1.AppendText(vbCrLf)
            End If

        Next I
        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)

        Me.RichTextBox1.AppendText("- Education -")

        strChk = "- Education -"
        intPoint = RichTextBox1.Text.LastIndexOf(strChk)
        If intPoint > -1 Then
            RichTextBox1.SelectionStart = intPoint
            RichTextBox1.SelectionLength = strChk.Length
        End If

        RichTextBox1.SelectionFont = New Font("Arial", 16, FontStyle.Bold)
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)


        '*************学歴**************

        adapter = New OleDbDataAdapter("Select * from Education", connection)
        adapter.Fill(dst, "t_Education")
        table = dst.Tables("t_Education")
        ' Three Education rows are read and column 1 decides whether a row is printed; column 2
        ' goes on one line, then "column 1, column 3" on the next.
        For I = 0 To 2
            If Not IsDBNull(table.Rows(I).Item(1)) Then
                Me.RichTextBox1.AppendText(table.Rows(I).Item(2) & "")
                Me.RichTextBox1.AppendText(vbCrLf)
                Me.RichTextBox1.AppendText(table.Rows(I).Item(1) + ", " + table.Rows(I).Item(3))
                Me.RichTextBox1.AppendText(vbCrLf)
                Me.RichTextBox1.AppendText(vbCrLf)
            End If

        Next I
        ' No text is selected first here, so these settings act on the current selection or
        ' insertion point rather than on a located span.
        RichTextBox1.SelectionFont = New Font("Arial", 10, FontStyle.Regular)
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)


        '*************資格**************

        adapter = New OleDbDataAdapter("Select * from Qualification", connection)

        adapter.Fill(dst, "t_Qualification")
        table = dst.Tables("t_Qualification")

        ' Appended before the check below, so the heading text appears even when every
        ' qualification column is null.
        Me.RichTextBox1.AppendText("- Qualification -")
        ' The heading text is always appended. It gets the 16-point bold, centered style only when
        ' a qualification column is filled.
        If table.Rows(0).ItemArray.Skip(1).Any(Function(value) Not IsDBNull(value)) Then

            strChk = "- Qualification -"

            intPoint = RichTextBox1.Text.LastIndexOf(strChk)
            If intPoint > -1 Then
                RichTextBox1.SelectionStart = intPoint
                RichTextBox1.SelectionLength = strChk.Length
            End If

            RichTextBox1.SelectionFont = New Font("Arial", 16, FontStyle.Bold)
            Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
            Me.RichTextBox1.AppendText(vbCrLf)
            Me.RichTextBox1.AppendText(vbCrLf)
        End If
        ' Qualifications come from columns 1 to 5 of the first row only, and each non-null one is
        ' its own paragraph.
        For I = 1 To 5
            If Not IsDBNull(table.Rows(0).Item(I)) Then
                Me.RichTextBox1.AppendText(table.Rows(0).Item(I))
                Me.RichTextBox1.AppendText(vbCrLf)
                Me.RichTextBox1.AppendText(vbCrLf)
            End If

        Next I

        ' As after Education, this styling is applied without selecting any text first.
        RichTextBox1.SelectionFont = New Font("Arial", 10, FontStyle.Regular)
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.AppendText(vbCrLf)
        Me.RichTextBox1.AppendText(vbCrLf)

        '-----------------カーソルを最上部へ---------------
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectionLength = 0
        RichTextBox1.Focus()
        RichTextBox1.ScrollToCaret()

        ' The connection stays open across all four Fill calls and is closed only once the text is
        ' complete.
        connection.Close()
        MsgBox("生成されました。保存をクリックし、Microsoft WordやGoogle Document等でご編集ください。", vbOKOnly, "ええレジメ")
    End Sub
End Class
