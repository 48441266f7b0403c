Namespace Global.CalritroBackend
''' <summary>
''' The two ExternalUtilityService.svc operations, answered as a WCF data contract client reads them.
''' </summary>
Public Module ExternalUtility
    Public Const Ns As String = "http://tempuri.org/"
    Public Const ModelsNs As String = "http://schemas.datacontract.org/2004/07/Calritro.Business.Models"
    Public Const InstanceNs As String = "http://www.w3.org/2001/XMLSchema-instance"

    ''' <summary>
    ''' NewEmailProcesser(empID, pAuthentication) and NewEmailProcesserAmazonEmail(pAuthentication):
    ''' with user name, password and dealer code accepted by users.txt, imports the dealer's inbox
    ''' (amazon-inbox) and answers a BusinessObjectOutOfint whose ActualRecordsCount is the number
    ''' imported; refused credentials answer IsError with a message and import nothing. empID is not
    ''' used.
    ''' </summary>
    Public Sub NewEmailProcesser(ByVal request As XElement, ByVal data As BackendData, ByVal amazon As Boolean, ByVal w As XmlWriter)
        Dim operation As String = request.Name.LocalName
        Dim authentication As XElement = request.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "pAuthentication")
        Dim dealer As String = ""
        Dim userName As String = ""
        Dim password As String = ""
        If authentication IsNot Nothing Then
            dealer = WsMain.Field(authentication, "DealerCode")
            userName = WsMain.Field(authentication, "UserName")
            password = WsMain.Field(authentication, "Password")
        End If

        Dim dealerCode As String = ""
        Dim imported As Integer = 0
        Dim errorMessage As String = Nothing
        If data.CheckUser(dealer, userName, password, 0, dealerCode) Then
            imported = data.ImportMessages(dealerCode, amazon)
        Else
            errorMessage = "Invalid user name, password or dealer code."
        End If
        Console.WriteLine(operation & " " & userName & " for " & dealer & ": " & If(errorMessage, imported & " imported"))

        w.WriteStartElement(operation & "Response", Ns)
        w.WriteStartElement(operation & "Result", Ns)
        w.WriteAttributeString("xmlns", "a", Nothing, ModelsNs)
        w.WriteAttributeString("xmlns", "i", Nothing, InstanceNs)
        w.WriteElementString("ActualRecordsCount", ModelsNs, XmlConvert.ToString(imported))
        WriteNil(w, "BusinessObjectList")
        w.WriteElementString("ErrorCode", ModelsNs, If(errorMessage Is Nothing, "0", "1"))
        If errorMessage Is Nothing Then
            WriteNil(w, "ErrorMessage")
        Else
            w.WriteElementString("ErrorMessage", ModelsNs, errorMessage)
        End If
        w.WriteElementString("IsError", ModelsNs, XmlConvert.ToString(errorMessage IsNot Nothing))
        WriteNil(w, "MetaData")
        w.WriteEndElement()
        w.WriteEndElement()
    End Sub

    Private Sub WriteNil(ByVal w As XmlWriter, ByVal name As String)
        w.WriteStartElement(name, ModelsNs)
        w.WriteAttributeString("nil", InstanceNs, "true")
        w.WriteEndElement()
    End Sub

End Module
End Namespace
