Namespace Global.CalritroBackend
''' <summary>
''' The two wsMain.asmx operations, answered as an XmlSerializer (SOAP 1.1 document/literal) client
''' reads them.
''' </summary>
Public Module WsMain
    Public Const Ns As String = "http://tempuri.org/calritroservices/wsMain"

    ''' <summary>
    ''' SystemSettingList(SystemSettingID, strDealerCode): a DataSet with one table (SystemSettingID,
    ''' Value) holding that dealer's rows of settings.txt for the setting; written as XmlSerializer
    ''' writes a DataSet, its schema followed by the diffgram.
    ''' </summary>
    Public Sub SystemSettingList(ByVal request As XElement, ByVal data As BackendData, ByVal w As XmlWriter)
        Dim settingID As Integer = CInt(Field(request, "SystemSettingID"))
        Dim dealer As String = Field(request, "strDealerCode")

        Dim ds As New DataSet("NewDataSet")
        Dim table As DataTable = ds.Tables.Add("Table")
        table.Columns.Add("SystemSettingID", GetType(Integer))
        table.Columns.Add("Value", GetType(String))
        For Each value As String In data.SettingValues(dealer, settingID)
            table.Rows.Add(settingID, value)
        Next
        ds.AcceptChanges()
        Console.WriteLine("SystemSettingList " & settingID & " for " & dealer & ": " & table.Rows.Count & " row(s)")

        w.WriteStartElement("SystemSettingListResponse", Ns)
        w.WriteStartElement("SystemSettingListResult", Ns)
        ds.WriteXmlSchema(w)
        ds.WriteXml(w, XmlWriteMode.DiffGram)
        w.WriteEndElement()
        w.WriteEndElement()
    End Sub

    ''' <summary>
    ''' EmployeeLogin(username, password, employeeID, ..., strDealerCode): true with the user's
    ''' EmployeeID when the three match a line of users.txt, otherwise false with 0.
    ''' </summary>
    Public Sub EmployeeLogin(ByVal request As XElement, ByVal data As BackendData, ByVal w As XmlWriter)
        Dim dealer As String = Field(request, "strDealerCode")
        Dim userName As String = Field(request, "username")
        Dim employeeID As Integer = 0
        Dim ok As Boolean = data.CheckUser(dealer, userName, Field(request, "password"), employeeID, Nothing)
        Console.WriteLine("EmployeeLogin " & userName & " for " & dealer & ": " & ok)

        w.WriteStartElement("EmployeeLoginResponse", Ns)
        w.WriteElementString("EmployeeLoginResult", Ns, XmlConvert.ToString(ok))
        w.WriteElementString("employeeID", Ns, XmlConvert.ToString(If(ok, employeeID, 0)))
        w.WriteEndElement()
    End Sub

    ''' <summary>
    ''' The text of the request's child element with this name ("" when it is missing).
    ''' </summary>
    Public Function Field(ByVal parent As XElement, ByVal name As String) As String
        Dim child As XElement = parent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)
        If child Is Nothing Then Return ""
        Return child.Value
    End Function

End Module
End Namespace
