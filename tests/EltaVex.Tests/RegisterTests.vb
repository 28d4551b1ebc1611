Public Class RegisterTests
    Inherits ProgramTest

    Private Shared Function FreePort() As Integer
        Dim objListener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        objListener.Start()
        FreePort = CType(objListener.LocalEndpoint, Net.IPEndPoint).Port
        objListener.Stop()
    End Function

    <Fact>
    Public Sub Register_RefusedByTheLicenceServer_SaysSoClosesAndStaysInTrial()
        Dim intPort As Integer = FreePort()
        Dim psiServer As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LicenseServer.exe") & """ " & intPort) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using prcServer As Process = Process.Start(psiServer)
            prcServer.StandardOutput.ReadLine()
            Settings("LicenseServer") = "http://127.0.0.1:" & intPort & "/"
            Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
            Dim strLog As String = IO.File.ReadAllText(strLogFilePathText)
            Dim frmDialog As EltaVex.frmRegister = Nothing
            Dim objSeen As New MessageSeen
            WhenWindowsOpen(OnWindow(Of EltaVex.frmRegister)(Sub(frmRegistration)
                                                                 frmDialog = frmRegistration
                                                                 frmRegistration.txtLicenseKey.Text = " ABCD-1234-EFGH "
                                                                 frmRegistration.cmdActivate.PerformClick()
                                                             End Sub),
                            OnMessage(objSeen))

            frmStart.cmdRegister.PerformClick()
            prcServer.Kill()

            Assert.Equal("Registration Failed!", objSeen.Text)
            Assert.False(frmDialog.Visible)
            Assert.False(blnValidLicense)
            Assert.Equal("UNLICENSED TRIAL VERSION", frmStart.lblLicense.Text)
            Assert.True(frmStart.cmdRegister.Visible)
            ' An unchanged log means the trial heading was not swapped, which frmMain's comment
            ' ties to registration.
            Assert.Equal(strLog, IO.File.ReadAllText(strLogFilePathText))
        End Using
    End Sub

    <Fact>
    Public Sub Register_WithTheLicenceServerUnreachable_ShowsTheErrorAndKeepsTheDialogOpen()
        ' Nothing listens on the released port, so WebClient.UploadValues in EDD_Request throws;
        ' the title asserted below shows the error reached cmdActivate_Click's own handler.
        Settings("LicenseServer") = "http://127.0.0.1:" & FreePort() & "/"
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
        Dim frmDialog As EltaVex.frmRegister = Nothing
        Dim objSeen As New MessageSeen
        Dim blnStillOpen As Boolean
        WhenWindowsOpen(OnWindow(Of EltaVex.frmRegister)(Sub(frmRegistration)
                                                             frmDialog = frmRegistration
                                                             frmRegistration.txtLicenseKey.Text = "ABCD-1234-EFGH"
                                                             frmRegistration.cmdActivate.PerformClick()
                                                         End Sub),
                        OnMessage(objSeen, Sub()
                                               ' Read while the error message is up, before this
                                               ' handler closes the dialog so that ShowDialog can
                                               ' return.
                                               blnStillOpen = frmDialog.Visible
                                               frmDialog.Close()
                                           End Sub))

        frmStart.cmdRegister.PerformClick()

        Assert.Equal("Unexpected Error in frmRegister:cmdActivate_Click", objSeen.Title)
        Assert.True(blnStillOpen)
        Assert.False(blnValidLicense)
    End Sub

    <Fact>
    Public Sub Purchase_OpensTheVendorsSiteInTheBrowser()
        Dim strOpened As String = IO.Path.Combine(strTempFolder, "opened")
        Dim strBrowser As String = IO.Path.Combine(strTempFolder, "xdg-open")
        ' The script writes to a .tmp file and then renames it, so the file the loop below waits
        ' for never exists half-written.
        IO.File.WriteAllText(strBrowser, "#!/bin/sh" & vbLf & "echo ""$*"" > """ & strOpened & ".tmp"" && mv """ & strOpened & ".tmp"" """ & strOpened & """" & vbLf)
        Process.Start("chmod", "+x """ & strBrowser & """").WaitForExit()
        Dim strPath As String = Environment.GetEnvironmentVariable("PATH")
        Dim exPurchase As Exception = Nothing
        ' Putting the temp folder first on PATH makes a lookup of xdg-open find the script; the
        ' Finally restores PATH for the tests that follow.
        Environment.SetEnvironmentVariable("PATH", strTempFolder & IO.Path.PathSeparator & strPath)
        Try
            Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
            ' Caught here, so a throwing click fails this test instead of leaving Mono's error dialog open.
            WhenWindowsOpen(OnWindow(Of EltaVex.frmRegister)(Sub(frmRegistration)
                                                                 Try
                                                                     frmRegistration.cmdPurchase.PerformClick()
                                                                 Catch ex As Exception
                                                                     exPurchase = ex
                                                                 End Try
                                                                 frmRegistration.Close()
                                                             End Sub))

            frmStart.cmdRegister.PerformClick()
            ' The script may run after the click returns, so this polls for its file for up to 100
            ' × 50 ms, five seconds.
            For intWait As Integer = 1 To 100
                If IO.File.Exists(strOpened) Then Exit For
                Threading.Thread.Sleep(50)
            Next
        Finally
            Environment.SetEnvironmentVariable("PATH", strPath)
        End Try

        Assert.Null(exPurchase)
        ' echo "$*" writes the arguments joined by spaces and ends with a newline, hence the vbLf
        ' after the expected address.
        Assert.Equal("https://vendor.example" & vbLf, IO.File.ReadAllText(strOpened))
    End Sub

End Class
