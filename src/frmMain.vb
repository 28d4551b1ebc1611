''' <summary>
''' The main window: opens the failure log, the target servers and registration, and shows whether
''' this copy is licensed.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The in-memory copies that frmSettingServers compares its edits against.
        strTargetIP(0) = My.Settings.TargetIP0
        strTargetName(0) = My.Settings.TargetName0
        strTargetIP(1) = My.Settings.TargetIP1
        strTargetName(1) = My.Settings.TargetName1
        strTargetIP(2) = My.Settings.TargetIP2
        strTargetName(2) = My.Settings.TargetName2

        ' A new log starts with the heading that frmRegister.LogReplaceTrialHeading swaps on
        ' registration.
        If Not IO.File.Exists(strLogFilePathText) Then
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(strLogFilePathText))
            IO.File.WriteAllText(strLogFilePathText, "EltaVex Failure Log - UNLICENSED TRIAL VERSION" & vbCrLf)
        End If

        SetFormMainLicensedOrTrial()

    End Sub

    Public Sub SetFormMainLicensedOrTrial()
        If blnValidLicense Then
            lblLicense.Text = "Licensed to " & ThisLicense.UserName
        Else
            lblLicense.Text = "UNLICENSED TRIAL VERSION"
        End If
        ' Registration is offered only while unlicensed.
        cmdRegister.Visible = Not blnValidLicense
    End Sub

    Private Sub cmdLogView_Click(sender As Object, e As EventArgs) Handles cmdLogView.Click
        ' Modeless, so frmSettingServers and frmRegister can refresh it while it is open.
        frmLogView.Show()
        frmLogView.Activate()
    End Sub

    Private Sub cmdSettingServers_Click(sender As Object, e As EventArgs) Handles cmdSettingServers.Click
        Using SettingServers As New frmSettingServers
            SettingServers.ShowDialog()
        End Using
    End Sub

    Private Sub cmdRegister_Click(sender As Object, e As EventArgs) Handles cmdRegister.Click
        Using Register As New frmRegister
            Register.ShowDialog()
        End Using
    End Sub

End Class
