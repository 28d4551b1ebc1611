' Shows the log file named by strLogFilePathText in a memo editor and lets the user append
' timestamped notes to it. Showing the window reads the whole file and scrolls to its end. Adding
' a note opens frmLogNote as a modal dialog, appends the note, then reloads the file so the note
' appears. Read and write errors go to a message box instead of being thrown.
Imports System.IO

Public Class frmLogView

    Private Sub frmLogView_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        LoadLog()
    End Sub

    Public Sub LoadLog()
        Try
            lblLogPath.Text = strLogFilePathText

            ' If the file is missing or unreadable this throws, and the catch reports it; the
            ' label above already shows the path.
            Dim objReader As New StreamReader(strLogFilePathText)
            Dim strData As String
            strData = objReader.ReadToEnd()
            objReader.Close()

            meLogView.Text = strData
            GoEnd(meLogView)
        Catch err As Exception
            MsgBox(err.Message & vbNewLine & vbNewLine & "Reset the Log location in Settings!", MsgBoxStyle.Critical, "Unexpected Error in frmLogView:LoadLog")
        End Try
    End Sub

    Public Sub LogWriteNote(ByVal strNote As String)
        Try
            ' AppendText creates the file if it does not exist; each note is framed by marker
            ' lines around the local time in general date format.
            Dim LogFile As IO.StreamWriter = File.AppendText(strLogFilePathText)
            LogFile.WriteLine("---------- Note ----------")
            LogFile.WriteLine(Now.ToString("G"))
            LogFile.WriteLine(strNote)
            LogFile.WriteLine("------ End of Note -------")
            LogFile.Flush()
            LogFile.Close()
            LogFile.Dispose()
        Catch err As Exception
            MsgBox(err.Message & vbNewLine & vbNewLine & "Reset the Log location in Settings!", MsgBoxStyle.Critical, "Unexpected Error in frmMain:LogWriteNote")
        End Try
    End Sub

    Private Sub cmdAddANote_Click(sender As Object, e As EventArgs) Handles cmdAddANote.Click

        ' ShowDialog returns once the note form closes itself; a closed dialog is not disposed, so its
        ' memo is still readable here. (Hiding it instead leaves Mono's other windows disabled.)
        Dim LogNote As New frmLogNote
        ' Manual positioning puts the dialog 30 pixels right of and below this window's top-left
        ' corner.
        LogNote.StartPosition = FormStartPosition.Manual
        LogNote.Left = Me.Left + 30
        LogNote.Top = Me.Top + 30
        LogNote.ShowDialog()

        ' Only Save writes the note, and only if something was typed.
        If LogNote.DialogResult = DialogResult.OK AndAlso LogNote.MemoEditLogNote.Text <> "" Then
            LogWriteNote(LogNote.MemoEditLogNote.Text)
        End If

        LogNote.Close()
        LogNote.Dispose()
        ' The log is reloaded even when no note was saved.
        LoadLog()
        LogNote = Nothing

    End Sub

    Private Sub pbGoEnd_Click(sender As Object, e As EventArgs) Handles pbGoEnd.Click
        GoEnd(meLogView)
    End Sub

    Private Sub pbGoStart_Click(sender As Object, e As EventArgs) Handles pbGoStart.Click
        GoStart(meLogView)
    End Sub

    Private Sub GoEnd(aMemoEdit As DevExpress.XtraEditors.MemoEdit)
        ' Setting the caret to the text length puts it after the last character, so ScrollToCaret
        ' shows the end.
        aMemoEdit.SelectionStart = aMemoEdit.Text.Length
        aMemoEdit.ScrollToCaret()
    End Sub

    Private Sub GoStart(aMemoEdit As DevExpress.XtraEditors.MemoEdit)
        aMemoEdit.SelectionStart = 0
        aMemoEdit.ScrollToCaret()
    End Sub

End Class
