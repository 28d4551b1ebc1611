' Edits three ping targets, each held as four octet text boxes plus a name box. Load splits the
' saved dotted addresses from My.Settings into the boxes, and closing runs every box's Validating
' handler before anything is stored. After that check passes, closing rebuilds the addresses,
' saves the settings, and copies them into the shared strTargetIP and strTargetName arrays. When a
' target differs from those arrays, closing writes a note through frmLogView and reloads its grid.
' The test buttons ping whatever is typed at the moment, and restoring defaults only refills the
' boxes, so nothing is kept until the form closes.
Imports DevExpress.XtraEditors

Public Class frmSettingServers


    ''' <summary>
    ''' Fills the three targets in order inside a single Try, so a failure on one target leaves it
    ''' and the targets after it with their designer text.
    ''' </summary>
    Private Sub frmSettingServers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim arrIP() As String
            Dim intOctet As Integer

            ' split the IP address into an Array
            arrIP = Split(My.Settings.TargetIP0, ".", 4)

            ' Each part passes through an Integer before it reaches the box, so "010" is shown as
            ' "10". A part that is not numeric throws and ends the whole load. A saved value with
            ' fewer than three dots has no arrIP(3), which also throws.
            intOctet = arrIP(0)
            txtIP0A.Text = intOctet

            intOctet = arrIP(1)
            txtIP0B.Text = intOctet

            intOctet = arrIP(2)
            txtIP0C.Text = intOctet

            intOctet = arrIP(3)
            txtIP0D.Text = intOctet

            ' The name is copied as stored, with no check.
            txtIP0Name.Text = My.Settings.TargetName0


            ' split the IP address into an Array
            arrIP = Split(My.Settings.TargetIP1, ".", 4)

            intOctet = arrIP(0)
            txtIP1A.Text = intOctet

            intOctet = arrIP(1)
            txtIP1B.Text = intOctet

            intOctet = arrIP(2)
            txtIP1C.Text = intOctet

            intOctet = arrIP(3)
            txtIP1D.Text = intOctet

            txtIP1Name.Text = My.Settings.TargetName1

            ' split the IP address into an Array
            arrIP = Split(My.Settings.TargetIP2, ".", 4)

            intOctet = arrIP(0)
            txtIP2A.Text = intOctet

            intOctet = arrIP(1)
            txtIP2B.Text = intOctet

            intOctet = arrIP(2)
            txtIP2C.Text = intOctet

            intOctet = arrIP(3)
            txtIP2D.Text = intOctet

            txtIP2Name.Text = My.Settings.TargetName2
        Catch ex As Exception
            ' Reports the error but does not close or reset the form, so any boxes already filled
            ' keep their loaded values.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Unexpected Error in frmSettingServers.vb:Load")
        End Try


    End Sub

    ''' <summary>
    ''' ValidateChildren raises Validating on the octet boxes. If any handler cancels, the form
    ''' stays open and neither settings, arrays nor log are touched. Otherwise all three targets are
    ''' saved, and only the targets that changed are listed in the log note.
    ''' </summary>
    Private Sub frmSettingServers_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        Dim strReportMessage As String

        strReportMessage = ""

        If ValidateChildren() = False Then
            e.Cancel = True
            Exit Sub
        End If
        '================================================
        '==== SAVE SETTINGS =====
        With My.Settings

            .TargetIP0 = txtIP0A.Text & "." & txtIP0B.Text & "." & txtIP0C.Text & "." & txtIP0D.Text
            .TargetName0 = txtIP0Name.Text

            ' Report only if we have actually changed something ...
            If Not (strTargetIP(0) = .TargetIP0) Or _
               Not (strTargetName(0) = .TargetName0) Then
                ' The arrays still hold the values from before this close, so the test sees a
                ' change to either the address or the name. The label counts from one, so index 0
                ' becomes "Ping Target 1".
                strReportMessage &= "Ping Target 1: " & .TargetIP0 & " - " & .TargetName0 & vbCrLf
            End If

            ' Change the RAM version
            strTargetIP(0) = .TargetIP0
            ' The arrays are updated only after the comparison. Updating them first would make
            ' every comparison equal and nothing would be logged.
            strTargetName(0) = .TargetName0


            .TargetIP1 = txtIP1A.Text & "." & txtIP1B.Text & "." & txtIP1C.Text & "." & txtIP1D.Text
            .TargetName1 = txtIP1Name.Text

            ' Report only if we have actually changed something ...
            If Not (strTargetIP(1) = .TargetIP1) Or _
               Not (strTargetName(1) = .TargetName1) Then
                ' Same test as the first target, with index 1 reported as "Ping Target 2".
                strReportMessage &= "Ping Target 2: " & .TargetIP1 & " - " & .TargetName1 & vbCrLf
            End If
            ' Change the RAM version
            strTargetIP(1) = .TargetIP1
            strTargetName(1) = .TargetName1


            .TargetIP2 = txtIP2A.Text & "." & txtIP2B.Text & "." & txtIP2C.Text & "." & txtIP2D.Text
            .TargetName2 = txtIP2Name.Text

            ' Report only if we have actually changed something ...
            If Not (strTargetIP(2) = .TargetIP2) Or _
               Not (strTargetName(2) = .TargetName2) Then
                ' Same test again, with index 2 reported as "Ping Target 3".
                strReportMessage &= "Ping Target 3: " & .TargetIP2 & " - " & .TargetName2 & vbCrLf
            End If
            ' Change the RAM version
            strTargetIP(2) = .TargetIP2
            ' After all three updates the arrays match what .Save writes, so reopening and closing
            ' without edits logs nothing.
            strTargetName(2) = .TargetName2


            ' === Write to the local files ====
            .Save()

        End With
        '================================================


        ' Write a note to the event log ....
        If Not strReportMessage = "" Then
            ' Add the header ...
            strReportMessage = "Changed Ping Targets..." & vbCrLf & _
                               strReportMessage
            ' Strip off the very final line feed/carriage return ...
            strReportMessage = strReportMessage.TrimEnd
            ' Write the note to the log
            frmLogView.LogWriteNote(strReportMessage)
            ' Refresh the Log Viewer DisplayGrid
            frmLogView.LoadLog()
        End If


    End Sub


    ''' <summary>
    ''' Puts three fixed addresses and names into the boxes through the same Split and Integer path
    ''' as Load. Settings and arrays are unchanged until the form closes and validation passes.
    ''' </summary>
    Private Sub cmdRestoreDefaults_Click(sender As Object, e As EventArgs) Handles cmdRestoreDefaults.Click

        Dim arrIP() As String
        Dim intOctet As Integer

        arrIP = Split("8.8.8.8", ".", 4)

        intOctet = arrIP(0)
        txtIP0A.Text = intOctet

        intOctet = arrIP(1)
        txtIP0B.Text = intOctet

        intOctet = arrIP(2)
        txtIP0C.Text = intOctet

        intOctet = arrIP(3)
        txtIP0D.Text = intOctet

        txtIP0Name.Text = "Google"

        arrIP = Split("4.2.2.2", ".", 4)

        intOctet = arrIP(0)
        txtIP1A.Text = intOctet

        intOctet = arrIP(1)
        txtIP1B.Text = intOctet

        intOctet = arrIP(2)
        txtIP1C.Text = intOctet

        intOctet = arrIP(3)
        txtIP1D.Text = intOctet

        txtIP1Name.Text = "Level 3"

        arrIP = Split("1.1.1.1", ".", 4)

        intOctet = arrIP(0)
        txtIP2A.Text = intOctet

        intOctet = arrIP(1)
        txtIP2B.Text = intOctet

        intOctet = arrIP(2)
        txtIP2C.Text = intOctet

        intOctet = arrIP(3)
        txtIP2D.Text = intOctet

        txtIP2Name.Text = "Cloudflare"

    End Sub

    ''' <summary>
    ''' Pings one address using NUM.PingTest with PingWaitTime set to 1500. DoTest is called before
    ''' PingResponseTF is read, so the result is used only after the test has run. The result is
    ''' shown in a box centred on this form.
    ''' </summary>
    Private Sub TargetPingTest(strIPAddress As String)

        Dim clsPingtest As NUM.PingTest
        clsPingtest = New NUM.PingTest
        clsPingtest.PingWaitTime = 1500
        clsPingtest.PingTarget = strIPAddress
        clsPingtest.DoTest()

        ' Report to the user if the ping test was successful or not ...
        Using New Tools.Centered_MessageBox(Me)
            ' The response time is shown with "ms" appended. A failure gives only a hint to check
            ' the address, not the reason it failed.
            If clsPingtest.PingResponseTF Then
                MsgBox("Ping Test Successful!" & vbCrLf &
                       "Response Time: " & clsPingtest.PingResponseTime & " ms", vbOKOnly, "Test OK!")
            Else
                MsgBox("Ping Test Failed!" & vbCrLf &
                       "Is the Server IP address correct?", vbCritical, "Test FAILED!")
            End If
        End Using

    End Sub

    Private Sub cmdTest0_Click(sender As Object, e As EventArgs) Handles cmdTest0.Click

        ' Builds the address from the first target's boxes as they are now, so an unsaved edit can
        ' be tested. The octets are not range-checked here.
        TargetPingTest(txtIP0A.Text & "." & txtIP0B.Text & "." & txtIP0C.Text & "." & txtIP0D.Text)

    End Sub

    Private Sub cmdTest1_Click(sender As Object, e As EventArgs) Handles cmdTest1.Click

        ' Same as the first test button, using the second target's boxes.
        TargetPingTest(txtIP1A.Text & "." & txtIP1B.Text & "." & txtIP1C.Text & "." & txtIP1D.Text)

    End Sub

    Private Sub cmdTest2_Click(sender As Object, e As EventArgs) Handles cmdTest2.Click

        ' Same again, using the third target's boxes.
        TargetPingTest(txtIP2A.Text & "." & txtIP2B.Text & "." & txtIP2C.Text & "." & txtIP2D.Text)

    End Sub

    ''' <summary>
    ''' Finds the box by name through the form's own Controls collection, so the box must sit
    ''' directly on the form under that exact name. Accepts only whole numbers from 0 to 255
    ''' inclusive. For example, "255" passes, while "256", "-1", "" and "abc" fail.
    ''' </summary>
    Private Function ValidIPValue(ByRef IPText As String) As Boolean

        Dim intValue As Integer

        If Not Integer.TryParse(Controls.Item(IPText).Text, intValue) Then
            Return False        'No, not a number !
        ElseIf intValue > 255 Then
            Return False        'No, not valid !
        ElseIf intValue < 0 Then
            Return False        'No, not valid !
        Else
            ' Assigning the function name sets the return value, so the valid case gives True.
            ValidIPValue = True        'Yes, OK !
        End If

    End Function

    ''' <summary>
    ''' Setting e.Cancel keeps focus in the box and makes ValidateChildren return False. An invalid
    ''' octet therefore blocks both leaving the box and closing the form.
    ''' </summary>
    Private Sub txtIP0A_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP0A.Validating

        Dim strName As String

        strName = "txtIP0A"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the second octet of the first target.
    ''' </summary>
    Private Sub txtIP0B_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP0B.Validating

        Dim strName As String

        strName = "txtIP0B"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the third octet of the first target.
    ''' </summary>
    Private Sub txtIP0C_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP0C.Validating

        Dim strName As String

        strName = "txtIP0C"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the last octet of the first target.
    ''' </summary>
    Private Sub txtIP0D_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP0D.Validating

        Dim strName As String

        strName = "txtIP0D"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the first octet of the second target.
    ''' </summary>
    Private Sub txtIP1A_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP1A.Validating

        Dim strName As String

        strName = "txtIP1A"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the second octet of the second target.
    ''' </summary>
    Private Sub txtIP1B_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP1B.Validating

        Dim strName As String

        strName = "txtIP1B"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the third octet of the second target.
    ''' </summary>
    Private Sub txtIP1C_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP1C.Validating

        Dim strName As String

        strName = "txtIP1C"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the last octet of the second target.
    ''' </summary>
    Private Sub txtIP1D_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP1D.Validating

        Dim strName As String

        strName = "txtIP1D"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the first octet of the third target.
    ''' </summary>
    Private Sub txtIP2A_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP2A.Validating

        Dim strName As String

        strName = "txtIP2A"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the second octet of the third target.
    ''' </summary>
    Private Sub txtIP2B_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP2B.Validating

        Dim strName As String

        strName = "txtIP2B"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the third octet of the third target.
    ''' </summary>
    Private Sub txtIP2C_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP2C.Validating

        Dim strName As String

        strName = "txtIP2C"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same check for the last octet of the third target. The string passed must match this box's
    ''' Name, or the lookup in ValidIPValue finds no control.
    ''' </summary>
    Private Sub txtIP2D_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIP2D.Validating

        Dim strName As String

        strName = "txtIP2D"
        'Check if something valid is entered
        If Not ValidIPValue(strName) Then
            MsgBox("IP Segment Value must be between 0 and 255", vbCritical, "Invalid IP Segment Value")
            e.Cancel = True

            Exit Sub
        End If

    End Sub


End Class
