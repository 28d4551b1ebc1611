Imports System.Reflection

''' <summary>
''' Drives the program's own windows as a user does: each step waits for the next window of its kind
''' to open (a dialog or a message box) and acts on it through its own controls.
''' </summary>
Module Ui

    Public Class WindowStep
        Public Matches As Func(Of Form, Boolean)
        Public Act As Action(Of Form)
    End Class

    Public Class MessageSeen
        Public Title As String
        Public Text As String
        Public Bounds As Rectangle
    End Class

    ''' <summary>A step for the next window of type T.</summary>
    Public Function OnWindow(Of T As Form)(actWindow As Action(Of T)) As WindowStep
        Return New WindowStep With {.Matches = Function(frm) TypeOf frm Is T, .Act = Sub(frm) actWindow(CType(frm, T))}
    End Function

    ''' <summary>A step that reads the next message box, presses its first button, then runs actAfter.</summary>
    Public Function OnMessage(seen As MessageSeen, Optional actAfter As Action = Nothing) As WindowStep
        Return New WindowStep With {
            .Matches = Function(frm) frm.GetType().Name = "MessageBoxForm",
            .Act = Sub(frmBox)
                       seen.Title = frmBox.Text
                       seen.Text = CStr(frmBox.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frmBox))
                       seen.Bounds = frmBox.Bounds
                       frmBox.Controls.OfType(Of Button)().First().PerformClick()
                       If actAfter IsNot Nothing Then Application.OpenForms(0).BeginInvoke(actAfter)
                   End Sub}
    End Function

    ''' <summary>
    ''' Runs the steps in order, each on the next new window it matches; after 20 seconds it closes
    ''' whatever opened, so a step that never matches, or one that throws, fails its test instead of
    ''' hanging it.
    ''' </summary>
    Public Sub WhenWindowsOpen(ParamArray steps() As WindowStep)
        Dim queSteps As New Queue(Of WindowStep)(steps)
        Dim lstBefore As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim lstSeen As New List(Of Form)(lstBefore)
        Dim lstShown As New List(Of Form)
        Dim datDeadline As Date = Now.AddSeconds(20)
        Dim tmrWatch As New Timer With {.Interval = 50}
        AddHandler tmrWatch.Tick,
            Sub()
                For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Now > datDeadline Then
                        If Not lstBefore.Contains(frmOpen) Then frmOpen.Dispose()
                    ElseIf queSteps.Count > 0 AndAlso frmOpen.Visible AndAlso Not lstSeen.Contains(frmOpen) AndAlso queSteps.Peek().Matches(frmOpen) Then
                        ' Acts a tick after the window shows, as a user would see it (after the program's own timers).
                        If Not lstShown.Contains(frmOpen) Then lstShown.Add(frmOpen) : Continue For
                        lstSeen.Add(frmOpen)
                        ' Posted, so a step that opens a window of its own leaves this timer running.
                        frmOpen.BeginInvoke(queSteps.Dequeue().Act, frmOpen)
                    End If
                Next
                If queSteps.Count = 0 OrElse Now > datDeadline Then tmrWatch.Dispose()
            End Sub
        tmrWatch.Start()
    End Sub

    ''' <summary>Clicks a picture box (which has no PerformClick) as the mouse does.</summary>
    Public Sub Click(ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

End Module
