Public Class frmLogNote
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' Clearing the text tells the log window to write no note.
        MemoEditLogNote.Text = ""
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        ' OK tells the log window to write the note; Cancel and the close box leave it Cancel.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
