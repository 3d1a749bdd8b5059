''' <summary>
''' Fills the dataset's Verb table when the form loads, and Button1 puts the grid's clipboard
''' content, normally its selected cells, on the clipboard, doing nothing when the grid returns
''' none.
''' </summary>
Public Class eWord

    Private Sub BindingSource1_CurrentChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub eWord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VerbTableAdapter.Fill(EresumeDataSet1.Verb)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim content As DataObject = Me.DataGridView1.GetClipboardContent
        If content IsNot Nothing Then
            Clipboard.SetDataObject(content)
        End If
    End Sub
End Class
