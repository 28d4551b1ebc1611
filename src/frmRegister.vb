''' <summary>
''' Registers a license key and switches the program from trial to licensed. Activation checks the
''' key, uses an activation only while some remain, then records this machine's motherboard UUID
''' against the key. On success it shows a confirmation, sets the licensed flag, refreshes the main
''' form and rewrites the log heading.
''' </summary>
Public Class frmRegister

    Private Sub cmdPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPurchase.Click
        Try
            Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("https://vendor.example"))
        Catch ex As ComponentModel.Win32Exception
            ' Mono on Linux finds xdg-open but no longer hands it an address to open, so ask it directly.
            Diagnostics.Process.Start("xdg-open", "https://vendor.example")
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the whole log with every trial heading replaced by the licensee's name, then
    ''' reloads an open log viewer so it doesn't show stale text.
    ''' </summary>
    Private Sub LogReplaceTrialHeading()
        Try
            Dim strLog As String = My.Computer.FileSystem.ReadAllText(strLogFilePathText)
            strLog = strLog.Replace("UNLICENSED TRIAL VERSION", "Licensed to " & ThisLicense.UserName)
            My.Computer.FileSystem.WriteAllText(strLogFilePathText, strLog, False)
            If frmLogView.Visible = True Then ''our log file is open for viewing
                frmLogView.LoadLog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly, "Unexpected Error in frmRegister:LogReplaceTrialHeading")
        Finally

        End Try
    End Sub
    Private Sub cmdActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdActivate.Click

        Dim registerConfirm As frmRegisterConfirm
        Try
            Cursor = Cursors.WaitCursor
            EDD_CheckLicense(Trim(txtLicenseKey.Text))
            If ThisLicense.ActivationsLeft > 0 Then
                EDD_ActivateLicense(Trim(txtLicenseKey.Text))
            End If
            ' Only this write decides success, so a key with no activations left still reaches
            ' here.
            If EDD_WriteSystemID(Trim(txtLicenseKey.Text), GetMotherBoardUUID()) = True Then
                registerConfirm = frmRegisterConfirm
                registerConfirm.StartPosition = FormStartPosition.Manual
                ' Offsets the confirmation 30 pixels right and down from this form.
                registerConfirm.Left = Left + 30
                registerConfirm.Top = Top + 30
                registerConfirm.ShowDialog()
                blnValidLicense = True
                frmMain.SetFormMainLicensedOrTrial()
                LogReplaceTrialHeading()
            Else
                MsgBox("Registration Failed!", vbOKOnly, "Registration Failed!")
            End If
            ' Reached on success and on failure, but an exception skips it and leaves the form
            ' open for another try.
            Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly, "Unexpected Error in frmRegister:cmdActivate_Click")
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
