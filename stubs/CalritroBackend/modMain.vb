' CalritroBackend: a stand-in for the Calritro back end servers wsMain.asmx and
' ExternalUtilityService.svc, for running and testing the Email Import here, where the real back end
' can't be had. It answers only the operations that the service and the controller call:
'   wsMain.asmx (SOAP 1.1, XmlSerializer):  SystemSettingList, EmployeeLogin
'   ExternalUtilityService.svc (WCF basicHttpBinding, data contracts):
'                                           NewEmailProcesser, NewEmailProcesserAmazonEmail
'
' Start:  mono CalritroBackend.exe [<port> [<dataFolder>]]
' It listens on http://127.0.0.1:<port>/calritroservices/ (also reached as localhost) and runs until
' Ctrl+C or until it is killed.
' Port and DataFolder come from the appSettings of CalritroBackend.exe.config (8088 and "data"); the
' two optional arguments override them. A relative data folder is taken from the current folder.
'
' Data folder (plain text; blank lines and lines starting with # are skipped):
'   users.txt      DealerCode,UserName,Password,EmployeeID
'                  Password as the client sends it: Base64 of the UTF-8 bytes of the plain password
'                  (mCommon.EncodePassword), e.g. "D1,admin,c2VjcmV0,7" for password "secret".
'   settings.txt   DealerCode,SystemSettingID,Value      e.g. "D1,1040,True" (Amazon import on)
'   <DealerCode>/inbox/             messages waiting (any files, e.g. *.eml)
'   <DealerCode>/processed/         where NewEmailProcesser moves them
'   <DealerCode>/amazon-inbox/      Amazon messages waiting
'   <DealerCode>/amazon-processed/  where NewEmailProcesserAmazonEmail moves them
' Dealer codes and user names match without regard to case; passwords match exactly.

Imports System.Configuration

Namespace Global.CalritroBackend
Public Module modMain
    Public Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private listener As HttpListener

    Public Function Main(ByVal args() As String) As Integer
        Dim port As Integer = 8088
        Dim dataFolder As String = "data"
        If ConfigurationManager.AppSettings("Port") <> "" Then port = CInt(ConfigurationManager.AppSettings("Port"))
        If ConfigurationManager.AppSettings("DataFolder") <> "" Then dataFolder = ConfigurationManager.AppSettings("DataFolder")
        If args.Length > 0 Then port = CInt(args(0))
        If args.Length > 1 Then dataFolder = args(1)

        dataFolder = Path.GetFullPath(dataFolder)
        Directory.CreateDirectory(dataFolder)
        Dim data As New BackendData(dataFolder)
        Dim prefix As String = "http://127.0.0.1:" & port & "/calritroservices/"

        listener = New HttpListener()
        listener.Prefixes.Add(prefix)
        ' The same loopback address under the name localhost, which the clients' config may use.
        listener.Prefixes.Add("http://localhost:" & port & "/calritroservices/")
        listener.Start()
        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                               e.Cancel = True
                                               listener.Stop()
                                           End Sub
        Console.WriteLine("Calritro back end stand-in listening on " & prefix & " with data in " & dataFolder)

        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                ' Stop (Ctrl+C) ends GetContext with an exception.
                Exit Do
            End Try
            Try
                HandleRequest(context, data)
            Catch ex As Exception
                Console.WriteLine("Request failed: " & ex.Message)
                Try
                    context.Response.Abort()
                Catch
                End Try
            End Try
        Loop
        Return 0
    End Function

    ''' <summary>
    ''' Picks the server from the path and the operation from the first element of the SOAP body.
    ''' </summary>
    Private Sub HandleRequest(ByVal context As HttpListenerContext, ByVal data As BackendData)
        Dim page As String = context.Request.Url.AbsolutePath.ToLowerInvariant()
        Dim isWsMain As Boolean = page.EndsWith("/calritroservices/wsmain.asmx")
        Dim isExternalUtility As Boolean = page.EndsWith("/calritroservices/externalutilityservice.svc")
        If context.Request.HttpMethod <> "POST" OrElse Not (isWsMain Or isExternalUtility) Then
            context.Response.StatusCode = 404
            context.Response.Close()
            Return
        End If

        Dim operation As XElement
        Try
            Dim request As XDocument = XDocument.Load(context.Request.InputStream)
            operation = request.Root.Element(XName.Get("Body", SoapNs)).Elements().First()
        Catch ex As Exception
            WriteFault(context, "s:Client", "The request is not a SOAP 1.1 message: " & ex.Message)
            Return
        End Try

        Dim name As String = operation.Name.LocalName
        If isWsMain AndAlso operation.Name.NamespaceName = WsMain.Ns Then
            Select Case name
                Case "SystemSettingList"
                    WriteReply(context, Sub(w) WsMain.SystemSettingList(operation, data, w))
                    Return
                Case "EmployeeLogin"
                    WriteReply(context, Sub(w) WsMain.EmployeeLogin(operation, data, w))
                    Return
            End Select
        ElseIf isExternalUtility AndAlso operation.Name.NamespaceName = ExternalUtility.Ns Then
            Select Case name
                Case "NewEmailProcesser"
                    WriteReply(context, Sub(w) ExternalUtility.NewEmailProcesser(operation, data, False, w))
                    Return
                Case "NewEmailProcesserAmazonEmail"
                    WriteReply(context, Sub(w) ExternalUtility.NewEmailProcesser(operation, data, True, w))
                    Return
            End Select
        End If
        Console.WriteLine("Unknown operation " & operation.Name.ToString() & " at " & context.Request.Url.AbsolutePath)
        WriteFault(context, "s:Client", "The stand-in does not implement the operation " & operation.Name.ToString() & ".")
    End Sub

    ''' <summary>
    ''' Writes a SOAP 1.1 envelope around what writeBody writes, with HTTP status 200 (500 for faults).
    ''' </summary>
    Private Sub WriteReply(ByVal context As HttpListenerContext, ByVal writeBody As Action(Of XmlWriter), Optional ByVal status As Integer = 200)
        Dim settings As New XmlWriterSettings()
        settings.Encoding = New UTF8Encoding(False)
        Dim bytes() As Byte
        Using buffer As New MemoryStream()
            Using w As XmlWriter = XmlWriter.Create(buffer, settings)
                w.WriteStartElement("s", "Envelope", SoapNs)
                w.WriteStartElement("s", "Body", SoapNs)
                writeBody(w)
                w.WriteEndElement()
                w.WriteEndElement()
            End Using
            bytes = buffer.ToArray()
        End Using
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Sub WriteFault(ByVal context As HttpListenerContext, ByVal code As String, ByVal message As String)
        WriteReply(context, Sub(w)
                                w.WriteStartElement("s", "Fault", SoapNs)
                                w.WriteElementString("faultcode", code)
                                w.WriteElementString("faultstring", message)
                                w.WriteEndElement()
                            End Sub, 500)
    End Sub

End Module
End Namespace
