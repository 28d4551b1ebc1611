Namespace Tools

    ''' <summary>
    ''' While the Using block runs, a message box that opens is moved to the centre of the owner form.
    ''' Under Mono's Windows Forms a message box is a form of its own, so a timer looks for the new
    ''' form among Application.OpenForms; no user32 calls are needed.
    ''' </summary>
    Public Class Centered_MessageBox
        Implements IDisposable

        Private ReadOnly frmOwner As Form
        Private ReadOnly lstSeenForms As New List(Of Form)
        Private WithEvents tmrWatch As New Timer With {.Interval = 10}

        Public Sub New(owner As Form)
            frmOwner = owner
            lstSeenForms.AddRange(Application.OpenForms.Cast(Of Form))
            tmrWatch.Start()
        End Sub

        Private Sub tmrWatch_Tick(sender As Object, e As EventArgs) Handles tmrWatch.Tick
            For Each frmBox As Form In Application.OpenForms
                If Not lstSeenForms.Contains(frmBox) AndAlso frmBox.Visible Then
                    lstSeenForms.Add(frmBox)
                    frmBox.Location = New Point(frmOwner.Left + (frmOwner.Width - frmBox.Width) \ 2,
                                                frmOwner.Top + (frmOwner.Height - frmBox.Height) \ 2)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tmrWatch.Dispose()
        End Sub

    End Class

End Namespace
