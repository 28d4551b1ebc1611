''' <summary>
''' The licence as the vendor's licence server last described it.
''' </summary>
Public Class clsLicense
    Public UserName As String = ""
    Public ActivationsLeft As Integer
End Class

''' <summary>
''' Client of the vendor's licence server (Easy Digital Downloads Software Licensing API): each call
''' posts edd_action, license, item_name and url to My.Settings.LicenseServer and reads the JSON
''' answer. A network error is left to the caller.
''' </summary>
Module modLicense

    Public ThisLicense As New clsLicense

    Private Function EDD_Request(strAction As String, strLicenseKey As String, Optional strUrl As String = "") As Dictionary(Of String, Object)
        Using objClient As New Net.WebClient
            Dim bytAnswer() As Byte = objClient.UploadValues(My.Settings.LicenseServer, New Specialized.NameValueCollection From {
                {"edd_action", strAction}, {"license", strLicenseKey}, {"item_name", "EltaVex"}, {"url", strUrl}})
            Return New Web.Script.Serialization.JavaScriptSerializer().Deserialize(Of Dictionary(Of String, Object))(Text.Encoding.UTF8.GetString(bytAnswer))
        End Using
    End Function

    ''' <summary>Asks the server about the key and fills ThisLicense from its answer.</summary>
    Public Sub EDD_CheckLicense(strLicenseKey As String)
        Dim dicAnswer As Dictionary(Of String, Object) = EDD_Request("check_license", strLicenseKey)
        Dim objValue As Object = Nothing

        dicAnswer.TryGetValue("customer_name", objValue)
        ThisLicense.UserName = CStr(objValue)
        dicAnswer.TryGetValue("activations_left", objValue)
        If IsNumeric(objValue) Then
            ThisLicense.ActivationsLeft = CInt(objValue)
        ElseIf CStr(objValue) = "unlimited" Then
            ThisLicense.ActivationsLeft = Integer.MaxValue
        Else
            ThisLicense.ActivationsLeft = 0
        End If
    End Sub

    ''' <summary>Asks the server to activate the key.</summary>
    Public Sub EDD_ActivateLicense(strLicenseKey As String)
        EDD_Request("activate_license", strLicenseKey)
    End Sub

    ''' <summary>
    ''' Binds the key to this machine's ID on the server. True only when the server answers that the
    ''' key is valid for it.
    ''' </summary>
    Public Function EDD_WriteSystemID(strLicenseKey As String, strSystemID As String) As Boolean
        Return CStr(EDD_Request("activate_license", strLicenseKey, strSystemID)("license")) = "valid"
    End Function

    ''' <summary>
    ''' This machine's board UUID, read from what the OS offers (WMI is not there under Mono); where
    ''' the board's UUID can't be read, as in a container, the machine ID stands in for it.
    ''' </summary>
    Public Function GetMotherBoardUUID() As String
        For Each strFile As String In {"/sys/class/dmi/id/product_uuid", "/etc/machine-id"}
            Try
                Return IO.File.ReadAllText(strFile).Trim()
            Catch ex As Exception
            End Try
        Next
        Return ""
    End Function

End Module
