Public Class TargetServerTests
    Inherits ProgramTest

    Private Shared Function ShownTarget(frmServers As EltaVex.frmSettingServers, intTarget As Integer) As String
        ' Controls(name) looks only at the form's direct children, so the boxes are found only
        ' while they sit directly on the form.
        Return String.Join(".", "ABCD".Select(Function(chrOctet) frmServers.Controls("txtIP" & intTarget & chrOctet).Text)) &
               " " & frmServers.Controls("txtIP" & intTarget & "Name").Text
    End Function

    <Fact>
    Public Sub TargetServers_ClosedWithEdits_SavesThemAndWritesOneNoteShownInTheOpenLog()
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
        ' The viewer is opened first so the test can check that the note reaches a view already
        ' open.
        frmStart.cmdLogView.PerformClick()
        Dim strOpened As String = Nothing
        WhenWindowsOpen(OnWindow(Of EltaVex.frmSettingServers)(Sub(frmServers)
                                                                   strOpened = ShownTarget(frmServers, 0)
                                                                   frmServers.txtIP1D.Text = "9"
                                                                   frmServers.txtIP2Name.Text = "Gateway"
                                                                   frmServers.Close()
                                                               End Sub))

        frmStart.cmdSettingServers.PerformClick()

        Assert.Equal("127.0.0.1 One", strOpened)
        Settings.Reload()
        Assert.Equal({"127.0.0.1", "127.0.0.9", "127.0.0.3", "Gateway"}, {Settings.TargetIP0, Settings.TargetIP1, Settings.TargetIP2, Settings.TargetName2})
        Assert.Equal({"127.0.0.1", "127.0.0.9", "127.0.0.3"}, strTargetIP)
        Assert.Equal({"One", "Two", "Gateway"}, strTargetName)
        ' The note lists only changed targets, numbered from 1, so index 1 is Ping Target 2 and
        ' target 1 is absent; the mix of vbCrLf and Environment.NewLine, which is LF under Mono,
        ' must match exactly.
        Dim strNote As String = "Changed Ping Targets..." & vbCrLf & "Ping Target 2: 127.0.0.9 - Two" & vbCrLf & "Ping Target 3: 127.0.0.3 - Gateway" & Environment.NewLine & "------ End of Note -------"
        Assert.EndsWith(strNote & Environment.NewLine, IO.File.ReadAllText(strLogFilePathText))
        Assert.EndsWith(strNote & Environment.NewLine, Forms.frmLogView.meLogView.Text)
    End Sub

    <Fact>
    Public Sub TargetServers_ClosedUnchanged_WritesNoNote()
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
        Dim strBefore As String = IO.File.ReadAllText(strLogFilePathText)
        ' Closing straight away leaves every box as loaded, so no target counts as changed.
        WhenWindowsOpen(OnWindow(Of EltaVex.frmSettingServers)(Sub(frmServers) frmServers.Close()))

        frmStart.cmdSettingServers.PerformClick()

        Assert.Equal(strBefore, IO.File.ReadAllText(strLogFilePathText))
    End Sub

    <Theory>
    <InlineData("256")>
    <InlineData("ab")>
    Public Sub TargetServers_AnOctetOver255OrNotANumber_IsRefusedAndKeepsTheDialogOpen(strOctet As String)
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
        Dim frmDialog As EltaVex.frmSettingServers = Nothing
        Dim objSeen As New MessageSeen
        Dim blnStillOpen As Boolean
        WhenWindowsOpen(OnWindow(Of EltaVex.frmSettingServers)(Sub(frmServers)
                                                                   frmDialog = frmServers
                                                                   ' A bad value in the second octet of target 1 makes
                                                                   ' the close fail its check and show the range
                                                                   ' message.
                                                                   frmServers.txtIP0B.Text = strOctet
                                                                   frmServers.Close()
                                                               End Sub),
                        OnMessage(objSeen, Sub()
                                               blnStillOpen = frmDialog.Visible
                                               ' A valid octet is set before closing again, so the
                                               ' second close is not refused and ShowDialog can
                                               ' return.
                                               frmDialog.txtIP0B.Text = "0"
                                               frmDialog.Close()
                                           End Sub))

        frmStart.cmdSettingServers.PerformClick()

        Assert.Equal("IP Segment Value must be between 0 and 255", objSeen.Text)
        Assert.True(blnStillOpen)
    End Sub

    <Fact>
    Public Sub RestoreDefaults_FillsTheDefaultTargetsAndSavesThemOnlyOnClose()
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
        Dim strShown As String = Nothing
        Dim strSavedWhileOpen As String = Nothing
        WhenWindowsOpen(OnWindow(Of EltaVex.frmSettingServers)(Sub(frmServers)
                                                                   frmServers.cmdRestoreDefaults.PerformClick()
                                                                   strShown = String.Join("|", Enumerable.Range(0, 3).Select(Function(intTarget) ShownTarget(frmServers, intTarget)))
                                                                   ' Read while the dialog is open: the restored
                                                                   ' defaults are not yet saved.
                                                                   strSavedWhileOpen = Settings.TargetIP0
                                                                   frmServers.Close()
                                                               End Sub))

        frmStart.cmdSettingServers.PerformClick()

        Assert.Equal("8.8.8.8 Google|4.2.2.2 Level 3|1.1.1.1 Cloudflare", strShown)
        Assert.Equal("127.0.0.1", strSavedWhileOpen)
        Settings.Reload()
        Assert.Equal({"8.8.8.8", "Google"}, {Settings.TargetIP0, Settings.TargetName0})
    End Sub

    <Fact>
    Public Sub TestButton_WithAReachableTarget_ReportsSuccessCentredOverTheDialogWithoutSaving()
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.2", "127.0.0.2", "127.0.0.3")
        Dim rctDialog As Rectangle
        Dim strSavedAfterTest As String = Nothing
        Dim objSeen As New MessageSeen
        WhenWindowsOpen(OnWindow(Of EltaVex.frmSettingServers)(Sub(frmServers)
                                                                   rctDialog = frmServers.Bounds
                                                                   frmServers.txtIP0D.Text = "1"
                                                                   frmServers.cmdTest0.PerformClick()
                                                                   strSavedAfterTest = Settings.TargetIP0
                                                                   frmServers.Close()
                                                               End Sub),
                        OnMessage(objSeen))

        frmStart.cmdSettingServers.PerformClick()

        Assert.Equal("Test OK!", objSeen.Title)
        Assert.Matches("^Ping Test Successful!\r\nResponse Time: \d+ ms$", objSeen.Text)
        ' VB's / divides exactly, so the centres may differ by half a pixel where integer centring
        ' with \ 2 meets an odd size difference: an owner 400 wide at 100 and a box 251 wide give
        ' Left 100 + 149 \ 2 = 174, centres 299.5 and 300.
        Assert.InRange(objSeen.Bounds.Left + objSeen.Bounds.Width / 2 - (rctDialog.Left + rctDialog.Width / 2), -1, 1)
        Assert.InRange(objSeen.Bounds.Top + objSeen.Bounds.Height / 2 - (rctDialog.Top + rctDialog.Height / 2), -1, 1)
        ' The Test button pings the edited box without saving it: TargetIP0 still holds 127.0.0.2.
        Assert.Equal("127.0.0.2", strSavedAfterTest)
    End Sub

    <Fact>
    Public Sub TestButton_WithATargetThatCannotBePinged_ReportsFailure()
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
        Dim objSeen As New MessageSeen
        WhenWindowsOpen(OnWindow(Of EltaVex.frmSettingServers)(Sub(frmServers)
                                                                   For Each txtOctet As Control In {frmServers.txtIP1A, frmServers.txtIP1B, frmServers.txtIP1C, frmServers.txtIP1D}
                                                                       txtOctet.Text = "255"
                                                                   Next
                                                                   frmServers.cmdTest1.PerformClick()
                                                                   frmServers.Close()
                                                               End Sub),
                        OnMessage(objSeen))

        frmStart.cmdSettingServers.PerformClick()

        Assert.Equal("Test FAILED!", objSeen.Title)
        Assert.Equal("Ping Test Failed!" & vbCrLf & "Is the Server IP address correct?", objSeen.Text)
    End Sub

End Class
