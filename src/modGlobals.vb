''' <summary>
''' Values the forms share: the failure log's path, the in-memory copies of the ping targets (filled
''' from My.Settings when the program starts) and whether this copy is licensed.
''' </summary>
Module modGlobals

    Public strLogFilePathText As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "EltaVex", "EltaVexLog.txt")
    Public strTargetIP(2) As String
    Public strTargetName(2) As String
    ' Only a valid answer from the licence server sets this (frmRegister).
    Public blnValidLicense As Boolean = False

End Module
