' Fills the Major table when the form loads, and a button copies the grid's selected cells to the
' clipboard.
Imports System.Windows.Forms

Public Class MajorAssist
    ''' <summary>
    ''' Fill replaces any rows already in Major.
    ''' </summary>
    Private Sub MajorAssist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MajorTableAdapter.Fill(Me.EresumeDataSet.Major)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' DataGridView のコンテンツをクリップボードにコピー
        Dim content As DataObject = DataGridView1.GetClipboardContent()
        ' With no cells selected, the clipboard keeps its previous content.
        If content IsNot Nothing Then
            Clipboard.SetDataObject(content)
        End If
    End Sub
End Class
