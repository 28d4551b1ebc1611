<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets its own failure log in a folder of its own, starts unlicensed, and closes every
''' window it opened.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly strTempFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Friend ReadOnly Forms As EltaVex.My.MyProject.MyForms = EltaVex.My.MyProject.Forms
    Friend ReadOnly Settings As EltaVex.My.MySettings = EltaVex.My.MySettings.Default

    Public Sub New()
        IO.Directory.CreateDirectory(strTempFolder)
        strLogFilePathText = IO.Path.Combine(strTempFolder, "EltaVexLog.txt")
        blnValidLicense = False
    End Sub

    ''' <summary>Sets the saved targets, then starts the main window as the program does.</summary>
    Protected Function StartProgram(ParamArray strTargets() As String) As EltaVex.frmMain
        Settings.TargetIP0 = strTargets(0) : Settings.TargetName0 = "One"
        Settings.TargetIP1 = strTargets(1) : Settings.TargetName1 = "Two"
        Settings.TargetIP2 = strTargets(2) : Settings.TargetName2 = "Three"
        Forms.frmMain.Show()
        Return Forms.frmMain
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
            frmOpen.Dispose()
        Next
        IO.Directory.Delete(strTempFolder, True)
    End Sub

End Class
