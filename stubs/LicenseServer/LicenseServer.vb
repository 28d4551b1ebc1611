' Stand-in for the vendor's licence server (Easy Digital Downloads Software Licensing API), which
' can't be reached from here. It listens on 127.0.0.1 at the port named on its command line and
' answers every request as the vendor's server answers a key it does not know: refused, licence
' invalid, no activations left, whatever the key.
Module LicenseServer

    Sub Main(args As String())
        Dim objListener As New Net.HttpListener
        objListener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        objListener.Start()
        Console.WriteLine("Licence server stand-in listening on http://127.0.0.1:" & args(0) & "/")
        Do
            Dim objContext As Net.HttpListenerContext = objListener.GetContext()
            Dim colRequest As Specialized.NameValueCollection
            Using objReader As New IO.StreamReader(objContext.Request.InputStream)
                colRequest = Web.HttpUtility.ParseQueryString(objReader.ReadToEnd())
            End Using
            colRequest.Add(objContext.Request.QueryString)

            Dim dicAnswer As New Dictionary(Of String, Object) From {
                {"success", False}, {"license", "invalid"}, {"item_name", colRequest("item_name")}, {"activations_left", 0}}
            If colRequest("edd_action") = "activate_license" Then dicAnswer("error") = "missing"
            Console.WriteLine(colRequest("edd_action") & ": refused")

            Dim bytAnswer() As Byte = Text.Encoding.UTF8.GetBytes(New Web.Script.Serialization.JavaScriptSerializer().Serialize(dicAnswer))
            objContext.Response.ContentType = "application/json"
            objContext.Response.OutputStream.Write(bytAnswer, 0, bytAnswer.Length)
            objContext.Response.Close()
        Loop
    End Sub

End Module
