
' Passes each operation of the service contract to a remote SOAP service over the WCF channel that
' ClientBase keeps for this instance, one client member per contract operation. Most operations
' come in a blocking form and an Async form returning a Task, and both hand their arguments
' unchanged to MyBase.Channel. Where the contract uses wrapped request and response message types,
' an Advanced-marked member takes the message object, while a plain overload packs loose
' parameters into a new request, calls the contract through the interface and, in the blocking
' form only, unwraps the single result field. All calls on one instance share its single channel,
' so once that channel faults every later call on the instance fails until a new client is made.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocks until the reply arrives and returns the Integer the service sends back, which the
    ''' client does not inspect. A transport or service failure comes back as an exception from the
    ''' channel, not as a special return value, so a caller that must tell failure from a real
    ''' result has to catch it.
    ''' </summary>
    Public Function LeadImportFieldConfigurationInsert(ByVal Name As String, ByVal CustomerType As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationInsert
        ' MyBase.Channel is the typed proxy ClientBase holds for this instance, and a call through
        ' it opens the client first if it has not been opened yet.
        Return MyBase.Channel.LeadImportFieldConfigurationInsert(Name, CustomerType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without awaiting it, so errors from the remote call are seen when
    ''' the caller awaits the Task rather than at this line.
    ''' </summary>
    Public Function LeadImportFieldConfigurationInsertAsync(ByVal Name As String, ByVal CustomerType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationInsertAsync
        Return MyBase.Channel.LeadImportFieldConfigurationInsertAsync(Name, CustomerType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A Sub, so the caller gets no value back. dsSource is serialized into the outgoing message,
    ''' so whatever the service does with its copy never changes the DataSet object the caller still
    ''' holds.
    ''' </summary>
    Public Sub LeadImportFieldConfigurationDetailInsert(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationDetailInsert
        MyBase.Channel.LeadImportFieldConfigurationDetailInsert(dsSource, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Non-generic Task: finishing without an exception is the only outcome the caller can observe.
    ''' </summary>
    Public Function LeadImportFieldConfigurationDetailInsertAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationDetailInsertAsync
        Return MyBase.Channel.LeadImportFieldConfigurationDetailInsertAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The DataSet returned is built from the reply, so each call yields a new object. Nothing here
    ''' checks which tables or columns it holds before passing it back.
    ''' </summary>
    Public Function LeadImportFieldConfigurationDetailList(ByVal intLeadImportFieldConfigurationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationDetailList
        Return MyBase.Channel.LeadImportFieldConfigurationDetailList(intLeadImportFieldConfigurationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as the blocking list call, delivered as a Task of the DataSet read from the
    ''' reply.
    ''' </summary>
    Public Function LeadImportFieldConfigurationDetailListAsync(ByVal intLeadImportFieldConfigurationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationDetailListAsync
        Return MyBase.Channel.LeadImportFieldConfigurationDetailListAsync(intLeadImportFieldConfigurationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract form that the contract interface maps to: the request object carries every
    ''' parameter and the response wraps the result. The Advanced setting lets editors hide it from
    ''' completion lists in other projects, pointing callers at the plain overload, though it can
    ''' still be called directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadImportList(ByVal request As EmailReaderService.ws.LeadImportListRequest) As EmailReaderService.ws.LeadImportListResponse Implements EmailReaderService.ws.wsMainSoap.LeadImportList
        Return MyBase.Channel.LeadImportList(request)
    End Function
    
    ''' <summary>
    ''' Overload outside the interface. It builds a new request on each call, so nothing carries
    ''' over between calls, and returns only the byte array from the response. For example,
    ''' LeadImportList(5, code) sets LeadImportId to 5 and strDealerCode to code, sends them through
    ''' the message-contract member above and yields LeadImportListResult. The bytes come back
    ''' exactly as received, and their layout is set by the service.
    ''' </summary>
    Public Function LeadImportList(ByVal LeadImportId As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.LeadImportListRequest = New EmailReaderService.ws.LeadImportListRequest()
        inValue.LeadImportId = LeadImportId
        inValue.strDealerCode = strDealerCode
        ' Casting Me to the contract interface makes the call go to the member that Implements
        ' LeadImportList, the one taking the request object, which then forwards to the channel;
        ' this overload itself is never re-entered.
        Dim retVal As EmailReaderService.ws.LeadImportListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).LeadImportList(inValue)
        ' Only the result field leaves this method; if the reply holds no array, Nothing is passed
        ' back as it is.
        Return retVal.LeadImportListResult
    End Function
    
    ''' <summary>
    ''' Async twin of the message-contract member, returning the channel's Task of the full
    ''' response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadImportListAsync(ByVal request As EmailReaderService.ws.LeadImportListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadImportListResponse) Implements EmailReaderService.ws.wsMainSoap.LeadImportListAsync
        Return MyBase.Channel.LeadImportListAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this one does not unwrap: it returns a Task of the whole
    ''' response, so after awaiting, the caller reads LeadImportListResult itself to get the bytes.
    ''' </summary>
    Public Function LeadImportListAsync(ByVal LeadImportId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadImportListResponse)
        Dim inValue As EmailReaderService.ws.LeadImportListRequest = New EmailReaderService.ws.LeadImportListRequest()
        inValue.LeadImportId = LeadImportId
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface, as the blocking form does, so it reaches the Async
        ' message-contract member above and then the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LeadImportListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' dsSource travels as a serialized copy. The Integer reply is passed back unchanged, and its
    ''' meaning is defined by the service, not here.
    ''' </summary>
    Public Function LeadImportSave(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.LeadImportSave
        Return MyBase.Channel.LeadImportSave(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of LeadImportSave, with the same arguments and an Integer result once the Task
    ''' completes.
    ''' </summary>
    Public Function LeadImportSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.LeadImportSaveAsync
        Return MyBase.Channel.LeadImportSaveAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract member for the detail list, hidden in editors the same way as
    ''' LeadImportList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadImportDetailList(ByVal request As EmailReaderService.ws.LeadImportDetailListRequest) As EmailReaderService.ws.LeadImportDetailListResponse Implements EmailReaderService.ws.wsMainSoap.LeadImportDetailList
        Return MyBase.Channel.LeadImportDetailList(request)
    End Function
    
    ''' <summary>
    ''' Same packing pattern as LeadImportList: a new request holding LeadImportId and strDealerCode
    ''' goes through the interface, and only LeadImportDetailListResult is returned. The two
    ''' operations take identically named parameters but use distinct request and response types, so
    ''' one cannot be turned into the other by changing just the method name.
    ''' </summary>
    Public Function LeadImportDetailList(ByVal LeadImportId As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.LeadImportDetailListRequest = New EmailReaderService.ws.LeadImportDetailListRequest()
        inValue.LeadImportId = LeadImportId
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.LeadImportDetailListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).LeadImportDetailList(inValue)
        Return retVal.LeadImportDetailListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadImportDetailListAsync(ByVal request As EmailReaderService.ws.LeadImportDetailListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadImportDetailListResponse) Implements EmailReaderService.ws.wsMainSoap.LeadImportDetailListAsync
        Return MyBase.Channel.LeadImportDetailListAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the full detail-list response; the bytes sit in
    ''' LeadImportDetailListResult once it completes.
    ''' </summary>
    Public Function LeadImportDetailListAsync(ByVal LeadImportId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadImportDetailListResponse)
        Dim inValue As EmailReaderService.ws.LeadImportDetailListRequest = New EmailReaderService.ws.LeadImportDetailListRequest()
        inValue.LeadImportId = LeadImportId
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LeadImportDetailListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-contract member for saving import details as bytes, forwarding the caller's request
    ''' object untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadImportDetailSave(ByVal request As EmailReaderService.ws.LeadImportDetailSaveRequest) As EmailReaderService.ws.LeadImportDetailSaveResponse Implements EmailReaderService.ws.wsMainSoap.LeadImportDetailSave
        Return MyBase.Channel.LeadImportDetailSave(request)
    End Function
    
    ''' <summary>
    ''' Sends the caller's byte array as arrSource and returns the byte array the service replies
    ''' with; the client reads neither array.
    ''' </summary>
    Public Function LeadImportDetailSave(ByVal arrSource() As Byte, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.LeadImportDetailSaveRequest = New EmailReaderService.ws.LeadImportDetailSaveRequest()
        inValue.arrSource = arrSource
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.LeadImportDetailSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).LeadImportDetailSave(inValue)
        Return retVal.LeadImportDetailSaveResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadImportDetailSaveAsync(ByVal request As EmailReaderService.ws.LeadImportDetailSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadImportDetailSaveResponse) Implements EmailReaderService.ws.wsMainSoap.LeadImportDetailSaveAsync
        Return MyBase.Channel.LeadImportDetailSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' arrSource is stored in the request as a reference to the caller's array and read when the
    ''' message is serialized, so the caller should leave that array untouched until the returned
    ''' Task completes. As with the other Async overloads, the Task yields the whole response, not
    ''' the bytes.
    ''' </summary>
    Public Function LeadImportDetailSaveAsync(ByVal arrSource() As Byte, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadImportDetailSaveResponse)
        Dim inValue As EmailReaderService.ws.LeadImportDetailSaveRequest = New EmailReaderService.ws.LeadImportDetailSaveRequest()
        inValue.arrSource = arrSource
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LeadImportDetailSaveAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-contract member for the imported-lead search, forwarding the request object as
    ''' given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportedLeadDetailSearch(ByVal request As EmailReaderService.ws.ImportedLeadDetailSearchRequest) As EmailReaderService.ws.ImportedLeadDetailSearchResponse Implements EmailReaderService.ws.wsMainSoap.ImportedLeadDetailSearch
        Return MyBase.Channel.ImportedLeadDetailSearch(request)
    End Function
    
    ''' <summary>
    ''' The overload's positional order is Name, intLeadImportID, PostCode, strDealerCode. Name and
    ''' PostCode are both String, so swapping them at a call site still compiles and sends the wrong
    ''' search values. Nothing here trims or checks either string; empty or Nothing values are sent
    ''' as they are, and how they match is up to the service.
    ''' </summary>
    Public Function ImportedLeadDetailSearch(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ImportedLeadDetailSearchRequest = New EmailReaderService.ws.ImportedLeadDetailSearchRequest()
        inValue.Name = Name
        inValue.intLeadImportID = intLeadImportID
        inValue.PostCode = PostCode
        inValue.strDealerCode = strDealerCode
        ' Dispatch through the interface reaches the message-contract member, and the search
        ' result is then taken from ImportedLeadDetailSearchResult.
        Dim retVal As EmailReaderService.ws.ImportedLeadDetailSearchResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ImportedLeadDetailSearch(inValue)
        Return retVal.ImportedLeadDetailSearchResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportedLeadDetailSearchAsync(ByVal request As EmailReaderService.ws.ImportedLeadDetailSearchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ImportedLeadDetailSearchResponse) Implements EmailReaderService.ws.wsMainSoap.ImportedLeadDetailSearchAsync
        Return MyBase.Channel.ImportedLeadDetailSearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same four request fields as the blocking form but hands back the Task of the full
    ''' response without unwrapping.
    ''' </summary>
    Public Function ImportedLeadDetailSearchAsync(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ImportedLeadDetailSearchResponse)
        Dim inValue As EmailReaderService.ws.ImportedLeadDetailSearchRequest = New EmailReaderService.ws.ImportedLeadDetailSearchRequest()
        inValue.Name = Name
        inValue.intLeadImportID = intLeadImportID
        inValue.PostCode = PostCode
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ImportedLeadDetailSearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' intImportAction and bUpdateLeadSource are passed through untouched. The client does not
    ''' check intImportAction against any set of allowed values, so an unsupported code still
    ''' reaches the service. The result is a new DataSet from the reply, not dsSource changed in
    ''' place.
    ''' </summary>
    Public Function ProcessSuspectedDuplicateAction(ByVal dsSource As System.Data.DataSet, ByVal intImportAction As Integer, ByVal bUpdateLeadSource As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProcessSuspectedDuplicateAction
        Return MyBase.Channel.ProcessSuspectedDuplicateAction(dsSource, intImportAction, bUpdateLeadSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the duplicate action, returning the reply DataSet when it completes.
    ''' </summary>
    Public Function ProcessSuspectedDuplicateActionAsync(ByVal dsSource As System.Data.DataSet, ByVal intImportAction As Integer, ByVal bUpdateLeadSource As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProcessSuspectedDuplicateActionAsync
        Return MyBase.Channel.ProcessSuspectedDuplicateActionAsync(dsSource, intImportAction, bUpdateLeadSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsLeads is serialized into the request, and the preview comes back as a separate DataSet
    ''' object, so it shares no rows or references with dsLeads.
    ''' </summary>
    Public Function ProspectDuplicatePreviewList(ByVal dsLeads As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProspectDuplicatePreviewList
        Return MyBase.Channel.ProspectDuplicatePreviewList(dsLeads, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the duplicate preview with the same two arguments.
    ''' </summary>
    Public Function ProspectDuplicatePreviewListAsync(ByVal dsLeads As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProspectDuplicatePreviewListAsync
        Return MyBase.Channel.ProspectDuplicatePreviewListAsync(dsLeads, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the campaign ID and dealer code unchanged; the client does not check intCampaignID for
    ''' zero or negative values.
    ''' </summary>
    Public Function CampaignReAssignOptionList(ByVal intCampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignReAssignOptionList
        Return MyBase.Channel.CampaignReAssignOptionList(intCampaignID, strDealerCode)
    End Function
    
    Public Function CampaignReAssignOptionListAsync(ByVal intCampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignReAssignOptionListAsync
        Return MyBase.Channel.CampaignReAssignOptionListAsync(intCampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends no dealer code and no arguments at all. Channel.GetServiceTimeout without parentheses
    ''' is still a call in Visual Basic. The Integer comes straight from the service with no unit
    ''' applied here, so code that feeds it into a timeout setting must know the unit the service
    ''' uses.
    ''' </summary>
    Public Function GetServiceTimeout() As Integer Implements EmailReaderService.ws.wsMainSoap.GetServiceTimeout
        Return MyBase.Channel.GetServiceTimeout
    End Function
    
    ''' <summary>
    ''' Task form of the timeout query.
    ''' </summary>
    Public Function GetServiceTimeoutAsync() As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.GetServiceTimeoutAsync
        Return MyBase.Channel.GetServiceTimeoutAsync
    End Function
    
    ''' <summary>
    ''' A separate operation from GetServiceTimeout; the two values are fetched independently, and
    ''' nothing here relates one to the other.
    ''' </summary>
    Public Function GetExternalServiceTimeout() As Integer Implements EmailReaderService.ws.wsMainSoap.GetExternalServiceTimeout
        Return MyBase.Channel.GetExternalServiceTimeout
    End Function
    
    Public Function GetExternalServiceTimeoutAsync() As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.GetExternalServiceTimeoutAsync
        Return MyBase.Channel.GetExternalServiceTimeoutAsync
    End Function
    
    ''' <summary>
    ''' fromdate and Todate are sent as given, and the client does not check that fromdate falls on
    ''' or before Todate, so an inverted range reaches the service unchanged. opt is passed through
    ''' as a bare Integer with no check.
    ''' </summary>
    Public Function SaleOrderCancelList(ByVal SupplierID As Integer, ByVal opt As Integer, ByVal fromdate As Date, ByVal Todate As Date, ByVal Ref As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderCancelList
        Return MyBase.Channel.SaleOrderCancelList(SupplierID, opt, fromdate, Todate, Ref, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form with the same six arguments in the same order.
    ''' </summary>
    Public Function SaleOrderCancelListAsync(ByVal SupplierID As Integer, ByVal opt As Integer, ByVal fromdate As Date, ByVal Todate As Date, ByVal Ref As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderCancelListAsync
        Return MyBase.Channel.SaleOrderCancelListAsync(SupplierID, opt, fromdate, Todate, Ref, strDealerCode)
    End Function
    
    ''' <summary>
    ''' channelName is an ordinary String argument of the operation and has nothing to do with
    ''' MyBase.Channel, the WCF channel the call travels on.
    ''' </summary>
    Public Function SaleBasePickListPrintAllow(ByVal channelName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleBasePickListPrintAllow
        Return MyBase.Channel.SaleBasePickListPrintAllow(channelName, strDealerCode)
    End Function
    
    Public Function SaleBasePickListPrintAllowAsync(ByVal channelName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleBasePickListPrintAllowAsync
        Return MyBase.Channel.SaleBasePickListPrintAllowAsync(channelName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The member name must match the contract member named in its Implements clause, so renaming
    ''' it on the client side alone would break that clause.
    ''' </summary>
    Public Function SaleOrderDesPatchAndInvoiceUpdatet(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderDesPatchAndInvoiceUpdatet
        Return MyBase.Channel.SaleOrderDesPatchAndInvoiceUpdatet(ds, SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form that passes the same DataSet and sale order ID.
    ''' </summary>
    Public Function SaleOrderDesPatchAndInvoiceUpdatetAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDesPatchAndInvoiceUpdatetAsync
        Return MyBase.Channel.SaleOrderDesPatchAndInvoiceUpdatetAsync(ds, SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CustomerID, the date range and bOnlyUnallocated pass straight through. The range is not
    ''' checked for order, and the flag is sent whether true or false; the client applies no
    ''' default.
    ''' </summary>
    Public Function GetContraDetails(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetContraDetails
        Return MyBase.Channel.GetContraDetails(CustomerID, FromDate, ToDate, bOnlyUnallocated, strDealerCode)
    End Function
    
    Public Function GetContraDetailsAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetContraDetailsAsync
        Return MyBase.Channel.GetContraDetailsAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Despite its name, this operation returns a DataSet. Its six values go out in the order
    ''' shown, and EffectiveDate and bLatest are both always sent; the client applies no rule
    ''' between them.
    ''' </summary>
    Public Function CommissionName(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductType As Integer, ByVal EffectiveDate As Date, ByVal bLatest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionName
        Return MyBase.Channel.CommissionName(SupplierID, CountryID, ProductType, EffectiveDate, bLatest, strDealerCode)
    End Function
    
    Public Function CommissionNameAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductType As Integer, ByVal EffectiveDate As Date, ByVal bLatest As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionNameAsync
        Return MyBase.Channel.CommissionNameAsync(SupplierID, CountryID, ProductType, EffectiveDate, bLatest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Needs only the dealer code; the list comes back as a new DataSet on each call.
    ''' </summary>
    Public Function ElementTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ElementTypeList
        Return MyBase.Channel.ElementTypeList(strDealerCode)
    End Function
    
    Public Function ElementTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ElementTypeListAsync
        Return MyBase.Channel.ElementTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four Integer parameters sit side by side (SupplierID, CountryID, NetworkID, ProductType), so
    ''' the compiler cannot catch a transposition among them. Passing them by name at call sites
    ''' guards against that.
    ''' </summary>
    Public Function ProductCategoryListForSupplier_NetworkCheckForTariff(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal CheckForTariff As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListForSupplier_NetworkCheckForTariff
        Return MyBase.Channel.ProductCategoryListForSupplier_NetworkCheckForTariff(SupplierID, CountryID, NetworkID, ProductType, CheckForTariff, strDealerCode)
    End Function
    
    Public Function ProductCategoryListForSupplier_NetworkCheckForTariffAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal CheckForTariff As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListForSupplier_NetworkCheckForTariffAsync
        Return MyBase.Channel.ProductCategoryListForSupplier_NetworkCheckForTariffAsync(SupplierID, CountryID, NetworkID, ProductType, CheckForTariff, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract member for the master-data search, forwarding the request object untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchMasterDataForSynchronze(ByVal request As EmailReaderService.ws.SearchMasterDataForSynchronzeRequest) As EmailReaderService.ws.SearchMasterDataForSynchronzeResponse Implements EmailReaderService.ws.wsMainSoap.SearchMasterDataForSynchronze
        Return MyBase.Channel.SearchMasterDataForSynchronze(request)
    End Function
    
    ''' <summary>
    ''' Two String codes reach the request: seachDeaerCode and strDealerCode are separate fields and
    ''' both are copied, so mixing them up at a call site is not caught here. dsProducts goes out as
    ''' a DataSet, but the reply comes back as a byte array, not as a DataSet.
    ''' </summary>
    Public Function SearchMasterDataForSynchronze(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SearchMasterDataForSynchronzeRequest = New EmailReaderService.ws.SearchMasterDataForSynchronzeRequest()
        inValue.seachDeaerCode = seachDeaerCode
        inValue.EffetiveDate = EffetiveDate
        inValue.Latest = Latest
        inValue.dsProducts = dsProducts
        inValue.strDealerCode = strDealerCode
        ' As with the other packed overloads, dispatch through the interface reaches the
        ' message-contract member, and only SearchMasterDataForSynchronzeResult is returned.
        Dim retVal As EmailReaderService.ws.SearchMasterDataForSynchronzeResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SearchMasterDataForSynchronze(inValue)
        Return retVal.SearchMasterDataForSynchronzeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchMasterDataForSynchronzeAsync(ByVal request As EmailReaderService.ws.SearchMasterDataForSynchronzeRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchMasterDataForSynchronzeResponse) Implements EmailReaderService.ws.wsMainSoap.SearchMasterDataForSynchronzeAsync
        Return MyBase.Channel.SearchMasterDataForSynchronzeAsync(request)
    End Function
    
    ''' <summary>
    ''' Packs the same five fields as the blocking form and returns the Task of the full response.
    ''' </summary>
    Public Function SearchMasterDataForSynchronzeAsync(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchMasterDataForSynchronzeResponse)
        Dim inValue As EmailReaderService.ws.SearchMasterDataForSynchronzeRequest = New EmailReaderService.ws.SearchMasterDataForSynchronzeRequest()
        inValue.seachDeaerCode = seachDeaerCode
        inValue.EffetiveDate = EffetiveDate
        inValue.Latest = Latest
        inValue.dsProducts = dsProducts
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchMasterDataForSynchronzeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The request type is the WithAF type and the response is WithAF1, unlike the other
    ''' message-contract members, whose types end in Request and Response. The interface member with
    ''' the 1 suffix further down uses that Request/Response pair instead, so the two reprint
    ''' operations must not be confused when edited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SelfBillCommissionStatmentDetailsRePrint(ByVal request As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF) As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF1 Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsRePrint
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsRePrint(request)
    End Function
    
    ''' <summary>
    ''' strDealerCode comes first in this and the other self-bill members, not last as in most
    ''' operations above, so code copied from another call must reorder its arguments. This overload
    ''' differs from SelfBillCommissionStatmentDetailsRePrint1 in sending CalledFromSelfBill and
    ''' bInvoiceAF and in its request type, and it returns a DataSet rather than bytes.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsRePrint(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF = New EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF()
        inValue.strDealerCode = strDealerCode
        inValue.SelfBillID = SelfBillID
        inValue.DealerID = DealerID
        inValue.CutOffDate = CutOffDate
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.bInvoiceAF = bInvoiceAF
        Dim retVal As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF1 = CType(Me,EmailReaderService.ws.wsMainSoap).SelfBillCommissionStatmentDetailsRePrint(inValue)
        ' Unwraps the DataSet from the field ending in WithAFResult, which keeps this result apart
        ' from the plain reprint's SelfBillCommissionStatmentDetailsRePrintResult.
        Return retVal.SelfBillCommissionStatmentDetailsRePrintWithAFResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SelfBillCommissionStatmentDetailsRePrintAsync(ByVal request As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF1) Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsRePrintAsync
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsRePrintAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the WithAF request with both flags and returns the Task of the WithAF1 response
    ''' without unwrapping it.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsRePrintAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF1)
        Dim inValue As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF = New EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintWithAF()
        inValue.strDealerCode = strDealerCode
        inValue.SelfBillID = SelfBillID
        inValue.DealerID = DealerID
        inValue.CutOffDate = CutOffDate
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.bInvoiceAF = bInvoiceAF
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SelfBillCommissionStatmentDetailsRePrintAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Interface member with the 1 suffix, taking the plain Request type and returning the plain
    ''' Response type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SelfBillCommissionStatmentDetailsRePrint1(ByVal request As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintRequest) As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintResponse Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsRePrint1
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsRePrint1(request)
    End Function
    
    ''' <summary>
    ''' Takes the same four values as the WithAF form minus the two flags. The request is built
    ''' fresh, sent through the contract interface, and only
    ''' SelfBillCommissionStatmentDetailsRePrintResult is returned.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsRePrint1(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintRequest = New EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintRequest()
        inValue.strDealerCode = strDealerCode
        inValue.SelfBillID = SelfBillID
        inValue.DealerID = DealerID
        inValue.CutOffDate = CutOffDate
        Dim retVal As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SelfBillCommissionStatmentDetailsRePrint1(inValue)
        Return retVal.SelfBillCommissionStatmentDetailsRePrintResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SelfBillCommissionStatmentDetailsRePrint1Async(ByVal request As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintResponse) Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsRePrint1Async
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsRePrint1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the plain reprint response; the DataSet is read from its result field
    ''' after awaiting.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsRePrint1Async(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintResponse)
        Dim inValue As EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintRequest = New EmailReaderService.ws.SelfBillCommissionStatmentDetailsRePrintRequest()
        inValue.strDealerCode = strDealerCode
        inValue.SelfBillID = SelfBillID
        inValue.DealerID = DealerID
        inValue.CutOffDate = CutOffDate
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SelfBillCommissionStatmentDetailsRePrint1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Unlike the two detail reprint calls, this one is not a message contract: its four arguments
    ''' go straight to the channel in the order strDealerCode, SelfBillID, DealerID, CutOffDate.
    ''' </summary>
    Public Function SelfBillCommissionStatmentElementDetailsRePrint(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentElementDetailsRePrint
        Return MyBase.Channel.SelfBillCommissionStatmentElementDetailsRePrint(strDealerCode, SelfBillID, DealerID, CutOffDate)
    End Function
    
    Public Function SelfBillCommissionStatmentElementDetailsRePrintAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentElementDetailsRePrintAsync
        Return MyBase.Channel.SelfBillCommissionStatmentElementDetailsRePrintAsync(strDealerCode, SelfBillID, DealerID, CutOffDate)
    End Function
    
    ''' <summary>
    ''' One of three ways to save a self bill here: this DataSet form, SaveSelfBillByte with a byte
    ''' array, and SaveSelfBillByte1, which also sends two flags. They are separate operations, and
    ''' nothing here converts between them. dsChanges is serialized in full, and a new DataSet comes
    ''' back.
    ''' </summary>
    Public Function SaveSelfBill(ByVal strDealerCode As String, ByVal dsChanges As System.Data.DataSet, ByVal CutOffDate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveSelfBill
        Return MyBase.Channel.SaveSelfBill(strDealerCode, dsChanges, CutOffDate)
    End Function
    
    ''' <summary>
    ''' Task form of the DataSet save, with the same argument order.
    ''' </summary>
    Public Function SaveSelfBillAsync(ByVal strDealerCode As String, ByVal dsChanges As System.Data.DataSet, ByVal CutOffDate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveSelfBillAsync
        Return MyBase.Channel.SaveSelfBillAsync(strDealerCode, dsChanges, CutOffDate)
    End Function
    
    ''' <summary>
    ''' Message-contract member for the byte-array save, forwarding the request object as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveSelfBillByte(ByVal request As EmailReaderService.ws.SaveSelfBillByteRequest) As EmailReaderService.ws.SaveSelfBillByteResponse Implements EmailReaderService.ws.wsMainSoap.SaveSelfBillByte
        Return MyBase.Channel.SaveSelfBillByte(request)
    End Function
    
    ''' <summary>
    ''' arrChanges sits between strDealerCode and CutOffDate and is copied into the request by
    ''' reference. The reply's SaveSelfBillByteResult is returned as received, Nothing included.
    ''' </summary>
    Public Function SaveSelfBillByte(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date) As Byte()
        Dim inValue As EmailReaderService.ws.SaveSelfBillByteRequest = New EmailReaderService.ws.SaveSelfBillByteRequest()
        inValue.strDealerCode = strDealerCode
        inValue.arrChanges = arrChanges
        inValue.CutOffDate = CutOffDate
        Dim retVal As EmailReaderService.ws.SaveSelfBillByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaveSelfBillByte(inValue)
        Return retVal.SaveSelfBillByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveSelfBillByteAsync(ByVal request As EmailReaderService.ws.SaveSelfBillByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveSelfBillByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaveSelfBillByteAsync
        Return MyBase.Channel.SaveSelfBillByteAsync(request)
    End Function
    
    ''' <summary>
    ''' The Task yields the whole SaveSelfBillByteResponse, and arrChanges should stay unchanged
    ''' until it completes, since the request still refers to it.
    ''' </summary>
    Public Function SaveSelfBillByteAsync(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveSelfBillByteResponse)
        Dim inValue As EmailReaderService.ws.SaveSelfBillByteRequest = New EmailReaderService.ws.SaveSelfBillByteRequest()
        inValue.strDealerCode = strDealerCode
        inValue.arrChanges = arrChanges
        inValue.CutOffDate = CutOffDate
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaveSelfBillByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-contract member using the ReturnPrintData request type and its ReturnPrintData1
    ''' response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveSelfBillByte1(ByVal request As EmailReaderService.ws.SaveSelfBillByteReturnPrintData) As EmailReaderService.ws.SaveSelfBillByteReturnPrintData1 Implements EmailReaderService.ws.wsMainSoap.SaveSelfBillByte1
        Return MyBase.Channel.SaveSelfBillByte1(request)
    End Function
    
    ''' <summary>
    ''' Extends SaveSelfBillByte with CalledFromSelfBill and bInvoiceAF, the same two flags the
    ''' WithAF reprint takes. The result is read from SaveSelfBillByteReturnPrintDataResult, a
    ''' different field from the one SaveSelfBillByte returns.
    ''' </summary>
    Public Function SaveSelfBillByte1(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SaveSelfBillByteReturnPrintData = New EmailReaderService.ws.SaveSelfBillByteReturnPrintData()
        inValue.strDealerCode = strDealerCode
        inValue.arrChanges = arrChanges
        inValue.CutOffDate = CutOffDate
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.bInvoiceAF = bInvoiceAF
        Dim retVal As EmailReaderService.ws.SaveSelfBillByteReturnPrintData1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaveSelfBillByte1(inValue)
        Return retVal.SaveSelfBillByteReturnPrintDataResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveSelfBillByte1Async(ByVal request As EmailReaderService.ws.SaveSelfBillByteReturnPrintData) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveSelfBillByteReturnPrintData1) Implements EmailReaderService.ws.wsMainSoap.SaveSelfBillByte1Async
        Return MyBase.Channel.SaveSelfBillByte1Async(request)
    End Function
    
    ''' <summary>
    ''' Fills all five request fields and returns the Task of the ReturnPrintData1 response without
    ''' unwrapping.
    ''' </summary>
    Public Function SaveSelfBillByte1Async(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveSelfBillByteReturnPrintData1)
        Dim inValue As EmailReaderService.ws.SaveSelfBillByteReturnPrintData = New EmailReaderService.ws.SaveSelfBillByteReturnPrintData()
        inValue.strDealerCode = strDealerCode
        inValue.arrChanges = arrChanges
        inValue.CutOffDate = CutOffDate
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.bInvoiceAF = bInvoiceAF
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaveSelfBillByte1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the dealer code, dealer ID and cut-off date unchanged and returns the DataSet read
    ''' from the reply.
    ''' </summary>
    Public Function SelfBillAutoContraList(ByVal strDealerCode As String, ByVal DealerId As Integer, ByVal CutOffDate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillAutoContraList
        Return MyBase.Channel.SelfBillAutoContraList(strDealerCode, DealerId, CutOffDate)
    End Function
    
    Public Function SelfBillAutoContraListAsync(ByVal strDealerCode As String, ByVal DealerId As Integer, ByVal CutOffDate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillAutoContraListAsync
        Return MyBase.Channel.SelfBillAutoContraListAsync(strDealerCode, DealerId, CutOffDate)
    End Function
    
    ''' <summary>
    ''' CutOffDate and AllocationDate are sent as two separate Date values with no ordering check.
    ''' As a Sub it returns nothing, so apart from any exception the channel raises, the caller
    ''' learns nothing of the outcome.
    ''' </summary>
    Public Sub SelfBillAutoSettle(ByVal strDealerCode As String, ByVal Dealer As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmpID As Integer, ByVal CutOffDate As Date, ByVal AllocationDate As Date) Implements EmailReaderService.ws.wsMainSoap.SelfBillAutoSettle
        MyBase.Channel.SelfBillAutoSettle(strDealerCode, Dealer, SiteID, EmpID, CutOffDate, AllocationDate)
    End Sub
    
    ''' <summary>
    ''' Non-generic Task: its completion is the only signal the caller gets.
    ''' </summary>
    Public Function SelfBillAutoSettleAsync(ByVal strDealerCode As String, ByVal Dealer As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmpID As Integer, ByVal CutOffDate As Date, ByVal AllocationDate As Date) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.SelfBillAutoSettleAsync
        Return MyBase.Channel.SelfBillAutoSettleAsync(strDealerCode, Dealer, SiteID, EmpID, CutOffDate, AllocationDate)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and SelfBillID; the export comes back as a DataSet whose layout
    ''' is not checked here.
    ''' </summary>
    Public Function SelfBillExport(ByVal strDealerCode As String, ByVal SelfBillID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillExport
        Return MyBase.Channel.SelfBillExport(strDealerCode, SelfBillID)
    End Function
    
    Public Function SelfBillExportAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillExportAsync
        Return MyBase.Channel.SelfBillExportAsync(strDealerCode, SelfBillID)
    End Function
    
    ''' <summary>
    ''' Accountcode and AccountType are both Strings, so swapping them at a call site compiles and
    ''' is sent unnoticed.
    ''' </summary>
    Public Function AccountCodeSelect(ByVal Accountcode As String, ByVal AccountType As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountCodeSelect
        Return MyBase.Channel.AccountCodeSelect(Accountcode, AccountType, strDealerCode)
    End Function
    
    Public Function AccountCodeSelectAsync(ByVal Accountcode As String, ByVal AccountType As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountCodeSelectAsync
        Return MyBase.Channel.AccountCodeSelectAsync(Accountcode, AccountType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The changed DataSet goes out serialized, and a separate DataSet comes back; the caller's
    ''' object is not refreshed by this call.
    ''' </summary>
    Public Function AccountCodeUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountCodeUpdate
        Return MyBase.Channel.AccountCodeUpdate(ds, strDealerCode)
    End Function
    
    Public Function AccountCodeUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountCodeUpdateAsync
        Return MyBase.Channel.AccountCodeUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Needs only the dealer code; each call returns a fresh DataSet.
    ''' </summary>
    Public Function AccountTypeSelect(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountTypeSelect
        Return MyBase.Channel.AccountTypeSelect(strDealerCode)
    End Function
    
    Public Function AccountTypeSelectAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountTypeSelectAsync
        Return MyBase.Channel.AccountTypeSelectAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three list calls take only strDealerCode: ListAdjustmentCategory,
    ''' ListAdjustmentCategoryForMatch and AdjustmentCategorySelect. Each maps to its own contract
    ''' operation, so their results can differ even though their client signatures are the same.
    ''' </summary>
    Public Function ListAdjustmentCategory(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListAdjustmentCategory
        Return MyBase.Channel.ListAdjustmentCategory(strDealerCode)
    End Function
    
    Public Function ListAdjustmentCategoryAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListAdjustmentCategoryAsync
        Return MyBase.Channel.ListAdjustmentCategoryAsync(strDealerCode)
    End Function
    
    Public Function ListAdjustmentCategoryForMatch(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListAdjustmentCategoryForMatch
        Return MyBase.Channel.ListAdjustmentCategoryForMatch(strDealerCode)
    End Function
    
    Public Function ListAdjustmentCategoryForMatchAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListAdjustmentCategoryForMatchAsync
        Return MyBase.Channel.ListAdjustmentCategoryForMatchAsync(strDealerCode)
    End Function
    
    Public Function AdjustmentCategorySelect(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AdjustmentCategorySelect
        Return MyBase.Channel.AdjustmentCategorySelect(strDealerCode)
    End Function
    
    Public Function AdjustmentCategorySelectAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AdjustmentCategorySelectAsync
        Return MyBase.Channel.AdjustmentCategorySelectAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is serialized into the request, and the reply comes back as a new DataSet rather
    ''' than an update of the one passed in.
    ''' </summary>
    Public Function AdjustmentCategoryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AdjustmentCategoryUpdate
        Return MyBase.Channel.AdjustmentCategoryUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function AdjustmentCategoryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AdjustmentCategoryUpdateAsync
        Return MyBase.Channel.AdjustmentCategoryUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract member for the pending credit-note list, returning the full response
    ''' object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierCreditNotePendingListByte(ByVal request As EmailReaderService.ws.SupplierCreditNotePendingListByteRequest) As EmailReaderService.ws.SupplierCreditNotePendingListByteResponse Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePendingListByte
        Return MyBase.Channel.SupplierCreditNotePendingListByte(request)
    End Function
    
    ''' <summary>
    ''' Sends iLoggedinSite and strDealerCode in a new request and returns only
    ''' SupplierCreditNotePendingListByteResult, the raw bytes as the service sent them.
    ''' </summary>
    Public Function SupplierCreditNotePendingListByte(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SupplierCreditNotePendingListByteRequest = New EmailReaderService.ws.SupplierCreditNotePendingListByteRequest()
        inValue.iLoggedinSite = iLoggedinSite
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.SupplierCreditNotePendingListByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SupplierCreditNotePendingListByte(inValue)
        Return retVal.SupplierCreditNotePendingListByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierCreditNotePendingListByteAsync(ByVal request As EmailReaderService.ws.SupplierCreditNotePendingListByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierCreditNotePendingListByteResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePendingListByteAsync
        Return MyBase.Channel.SupplierCreditNotePendingListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the full response; the byte array must be read from its result field
    ''' after awaiting.
    ''' </summary>
    Public Function SupplierCreditNotePendingListByteAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierCreditNotePendingListByteResponse)
        Dim inValue As EmailReaderService.ws.SupplierCreditNotePendingListByteRequest = New EmailReaderService.ws.SupplierCreditNotePendingListByteRequest()
        inValue.iLoggedinSite = iLoggedinSite
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SupplierCreditNotePendingListByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the caller-built request untouched, so every field the service needs must be set by
    ''' the caller before the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierCreditNotePendingListForManagerByte(ByVal request As EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteRequest) As EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePendingListForManagerByte
        Return MyBase.Channel.SupplierCreditNotePendingListForManagerByte(request)
    End Function
    
End Class
