' Loads the JobDB table into the form's dataset through the table adapter's FillBy query when the
' form opens. A button copies the DataGridView's selected cells to the clipboard.
Imports System.Windows.Forms

Public Class JobAssist
    Private Sub JobAssist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.JobDBTableAdapter.FillBy(Me.EresumeDataSet.JobDB)
    End Sub

    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click

    End Sub

    Private Sub ListBox1_GotFocus(sender As Object, e As EventArgs) Handles ListBox1.GotFocus

    End Sub

    Private Sub ListBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListBox1.KeyDown

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' DataGridView のコンテンツをクリップボードにコピー
        Dim content As DataObject = DataGridView1.GetClipboardContent()
        ' GetClipboardContent returns Nothing when no cells are selected, so this check leaves the
        ' clipboard unchanged in that case.
        If content IsNot Nothing Then
            Clipboard.SetDataObject(content)
        End If
    End Sub
End Class
