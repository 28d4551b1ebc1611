''' <summary>
''' Covers start-up and the failure-log viewer. The first test runs EltaVex.exe in a process of its
''' own, because strLogFilePathText is set once per process from ApplicationData. Mono takes
''' ApplicationData from XDG_CONFIG_HOME, so pointing that at the temp folder puts the log where the
''' test looks and where Dispose deletes it. The other tests run in this process on ProgramTest's
''' log path and open frmLogView from the main window. They check what it shows, where its caret
''' lands, its error on a missing file, and notes added or abandoned through frmLogNote.
''' </summary>
Public Class StartAndLogTests
    Inherits ProgramTest

    <Fact>
    Public Sub Start_RunsTheProgramWhichCreatesTheLogWithTheTrialHeading()
        Dim psiProgram As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EltaVex.exe") & """") With {.UseShellExecute = False}
        psiProgram.EnvironmentVariables("XDG_CONFIG_HOME") = strTempFolder
        Dim strLog As String = IO.Path.Combine(strTempFolder, "EltaVex", "EltaVexLog.txt")
        Using prcProgram As Process = Process.Start(psiProgram)
            Dim datDeadline As Date = Now.AddSeconds(30)
            Do Until IO.File.Exists(strLog) OrElse Now > datDeadline
                Threading.Thread.Sleep(100)
            Loop
            ' The extra half second lets a crash after the log is written show up as an exited
            ' process.
            Threading.Thread.Sleep(500)
            Assert.False(prcProgram.HasExited)
            ' The main window would keep the program running, so it is killed before the log is
            ' read.
            prcProgram.Kill()
        End Using
        Assert.Equal("EltaVex Failure Log - UNLICENSED TRIAL VERSION" & vbCrLf, IO.File.ReadAllText(strLog))
    End Sub

    <Fact>
    Public Sub FailureLog_OpensFromTheMainWindowShowingTheLogAndItsPathAtTheEnd()
        StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3").cmdLogView.PerformClick()

        Dim frmLog As EltaVex.frmLogView = Forms.frmLogView
        Assert.True(frmLog.Visible)
        Assert.Equal(IO.File.ReadAllText(strLogFilePathText), frmLog.meLogView.Text)
        Assert.Equal(strLogFilePathText, frmLog.lblLogPath.Text)
        ' SelectionStart equal to the length puts the caret after the last character of the log.
        Assert.Equal(frmLog.meLogView.Text.Length, frmLog.meLogView.SelectionStart)
    End Sub

    <Fact>
    Public Sub FailureLog_WithAMissingFile_ShowsTheLoadLogError()
        Dim frmStart As EltaVex.frmMain = StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3")
        ' Changed after frmMain_Load has run, so nothing creates a log in this folder before the
        ' view tries to load it.
        strLogFilePathText = IO.Path.Combine(strTempFolder, "gone", "EltaVexLog.txt")
        Dim objSeen As New MessageSeen
        WhenWindowsOpen(OnMessage(objSeen))

        frmStart.cmdLogView.PerformClick()

        Assert.Equal("Unexpected Error in frmLogView:LoadLog", objSeen.Title)
        Assert.EndsWith("Reset the Log location in Settings!", objSeen.Text)
    End Sub

    <Fact>
    Public Sub GoToStartAndGoToEnd_MoveTheViewToEitherEndOfTheLog()
        StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3").cmdLogView.PerformClick()
        Dim frmLog As EltaVex.frmLogView = Forms.frmLogView

        Click(frmLog.pbGoStart)
        Assert.Equal(0, frmLog.meLogView.SelectionStart)
        Click(frmLog.pbGoEnd)
        Assert.Equal(frmLog.meLogView.Text.Length, frmLog.meLogView.SelectionStart)
    End Sub

    <Fact>
    Public Sub AddANote_Save_AppendsTheFramedTimeStampedNoteAndReloadsTheView()
        StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3").cmdLogView.PerformClick()
        Dim frmLog As EltaVex.frmLogView = Forms.frmLogView
        Dim strBefore As String = IO.File.ReadAllText(strLogFilePathText)
        WhenWindowsOpen(OnWindow(Of EltaVex.frmLogNote)(Sub(frmNote)
                                                            frmNote.MemoEditLogNote.Text = "Router rebooted"
                                                            frmNote.cmdSave.PerformClick()
                                                        End Sub))

        frmLog.cmdAddANote.PerformClick()

        Dim strLines() As String = IO.File.ReadAllText(strLogFilePathText).Substring(strBefore.Length).Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Equal({"---------- Note ----------", "Router rebooted", "------ End of Note -------", ""}, {strLines(0), strLines(2), strLines(3), strLines(4)})
        Assert.InRange(Date.Parse(strLines(1)), Now.AddMinutes(-1), Now)
        Assert.Equal(IO.File.ReadAllText(strLogFilePathText), frmLog.meLogView.Text)
        Assert.Equal(frmLog.meLogView.Text.Length, frmLog.meLogView.SelectionStart)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub AddANote_CancelOrTheCloseBox_WritesNothing(blnCancel As Boolean)
        StartProgram("127.0.0.1", "127.0.0.2", "127.0.0.3").cmdLogView.PerformClick()
        Dim strBefore As String = IO.File.ReadAllText(strLogFilePathText)
        WhenWindowsOpen(OnWindow(Of EltaVex.frmLogNote)(Sub(frmNote)
                                                            frmNote.MemoEditLogNote.Text = "Not this one"
                                                            ' True closes the note with Cancel, False with Close
                                                            ' as the close box does; neither may write to the
                                                            ' log.
                                                            If blnCancel Then frmNote.cmdCancel.PerformClick() Else frmNote.Close()
                                                        End Sub))

        Forms.frmLogView.cmdAddANote.PerformClick()

        Assert.Equal(strBefore, IO.File.ReadAllText(strLogFilePathText))
    End Sub

End Class
