Imports DevExpress.XtraEditors
Public Class frmRegisterConfirm

    ''' <summary>
    ''' Clicking confirm only dismisses the form; the handler does nothing else.
    ''' </summary>
    Private Sub cmdConfirm_Click(sender As Object, e As EventArgs) Handles cmdConfirm.Click

        ' Close the window

        Me.Close()
    End Sub

End Class
