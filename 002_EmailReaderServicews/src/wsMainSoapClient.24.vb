' Gives callers a typed proxy for the wsMainSoap service contract, covering connection searches,
' sale despatch lookups, courier tracking exports and trackable item queries. Each member either
' passes its arguments straight to the WCF channel kept by ClientBase, or first packs loose
' arguments into a request message object. Where the contract takes a wrapped request, two members
' share the work: an Advanced-marked member implements the interface and forwards the whole
' message, while a public overload fills the message field by field, calls back through the
' interface and, when synchronous, unwraps the one result field. Every call goes through the
' single channel held by the base class, so a faulted client fails each later call until it is
' replaced.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Flattened convenience overload. Callers pass eighteen loose values, which are copied one for
    ''' one into a ConnectionViewSearchRequest. The filled message is sent through the interface,
    ''' and only the DataSet inside the response is returned. Because the Date and Integer
    ''' parameters are value types, they can never be Nothing, so every one of those fields is
    ''' always filled in. Only the strings and the authentication object can arrive as Nothing, and
    ''' they are stored unchanged. No argument is checked here, so an empty or reversed date range
    ''' reaches the service just as the caller gave it.
    ''' </summary>
    Public Function ConnectionViewSearch(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal DealerCode As String) As System.Data.DataSet
        ' A new request object is built for each call, so concurrent calls on this client never
        ' share or overwrite each other's message fields.
        Dim inValue As EmailReaderService.ws.ConnectionViewSearchRequest = New EmailReaderService.ws.ConnectionViewSearchRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.SiteID = SiteID
        inValue.AllConnection = AllConnection
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        ' The parameter and field names differ in spelling between the From and To disconnection
        ' dates. They must be kept exactly as written, because each one has to match its
        ' counterpart on the request type.
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.sDealerName = sDealerName
        inValue.sCustomerName = sCustomerName
        inValue.sPostCode = sPostCode
        inValue.DealerCode = DealerCode
        ' Casting Me to the interface routes the call to whichever member of this class implements
        ' wsMainSoap.ConnectionViewSearch, rather than to this overload. Without the cast,
        ' overload resolution would select this same flat method again only if the argument types
        ' matched. With a single request argument, it binds to the message form. This call blocks
        ' until the reply arrives or the channel raises an error.
        Dim retVal As EmailReaderService.ws.ConnectionViewSearchResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionViewSearch(inValue)
        ' Only the result field of the response wrapper reaches the caller. If the channel
        ' returned Nothing here, reading the field would raise a NullReferenceException instead of
        ' giving back an empty DataSet.
        Return retVal.ConnectionViewSearchResult
    End Function
    
    ''' <summary>
    ''' Marked Advanced so that editors may hide it from completion lists, which steers callers
    ''' toward the flat overload below. This member implements the interface's async message
    ''' operation by passing the caller's request object straight to the channel. It returns the
    ''' channel's Task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionViewSearchAsync(ByVal request As EmailReaderService.ws.ConnectionViewSearchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionViewSearchResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionViewSearchAsync
        Return MyBase.Channel.ConnectionViewSearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the flat search overload. It builds the same request message with the
    ''' same eighteen field assignments. Unlike the synchronous version, it returns a Task of the
    ''' whole response wrapper rather than the unwrapped DataSet, so the caller must read
    ''' ConnectionViewSearchResult after awaiting. Any change to the field list must be made in both
    ''' overloads, or the synchronous and asynchronous searches will send different filters.
    ''' </summary>
    Public Function ConnectionViewSearchAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionViewSearchResponse)
        Dim inValue As EmailReaderService.ws.ConnectionViewSearchRequest = New EmailReaderService.ws.ConnectionViewSearchRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.SiteID = SiteID
        inValue.AllConnection = AllConnection
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.sDealerName = sDealerName
        inValue.sCustomerName = sCustomerName
        inValue.sPostCode = sPostCode
        inValue.DealerCode = DealerCode
        ' The interface call is returned without Await, and this method is not Async. Any
        ' exception thrown while the call is being started, for example while obtaining the
        ' channel, therefore surfaces at this call site rather than through the Task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionViewSearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Implements the contract member directly with plain parameters. No request wrapper is
    ''' involved, so both arguments go to the channel exactly as given. The caller blocks until the
    ''' service returns a DataSet.
    ''' </summary>
    Public Function ConnectionViewHistory(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionViewHistory
        Return MyBase.Channel.ConnectionViewHistory(iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Non-blocking twin of ConnectionViewHistory. It hands back the channel's Task of DataSet
    ''' unchanged, so it completes when the reply arrives and faults if the call fails.
    ''' </summary>
    Public Function ConnectionViewHistoryAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionViewHistoryAsync
        Return MyBase.Channel.ConnectionViewHistoryAsync(iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single-argument pass-through. The dealer code is the only input, and the service's DataSet
    ''' is returned exactly as received.
    ''' </summary>
    Public Function ConnectionExportLoadLookups(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionExportLoadLookups
        Return MyBase.Channel.ConnectionExportLoadLookups(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task directly, so awaiting it yields the same DataSet the synchronous
    ''' form would return.
    ''' </summary>
    Public Function ConnectionExportLoadLookupsAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionExportLoadLookupsAsync
        Return MyBase.Channel.ConnectionExportLoadLookupsAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards six filter values in the order the contract declares them. Swapping two arguments
    ''' of the same type, such as the two Integer IDs or the two dates, would still compile under
    ''' Option Strict. It would silently send the wrong filter.
    ''' </summary>
    Public Function ConnectionDetailsForExporting(ByVal NetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDetailsForExporting
        Return MyBase.Channel.ConnectionDetailsForExporting(NetworkID, iServiceProviderID, dDateFrom, dDateTo, iExportingStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same six arguments and order as the synchronous export query. The Task is returned without
    ''' waiting for the reply.
    ''' </summary>
    Public Function ConnectionDetailsForExportingAsync(ByVal NetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDetailsForExportingAsync
        Return MyBase.Channel.ConnectionDetailsForExportingAsync(NetworkID, iServiceProviderID, dDateFrom, dDateTo, iExportingStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-form implementation of the interface operation. The caller supplies a fully built
    ''' request and receives the whole response wrapper, not just its result. The flat overload that
    ''' follows depends on this member to reach the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAllDeliveryMethodWithLabelPrinterList(ByVal request As EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListRequest) As EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListResponse Implements EmailReaderService.ws.wsMainSoap.CustomerListAllDeliveryMethodWithLabelPrinterList
        Return MyBase.Channel.CustomerListAllDeliveryMethodWithLabelPrinterList(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that fills a CustomerListAllDeliveryMethodWithLabelPrinterListRequest with
    ''' five values. It returns the response's Object array result unchanged. This class does not
    ''' check the element types of that array, so callers must cast each element themselves.
    ''' </summary>
    Public Function CustomerListAllDeliveryMethodWithLabelPrinterList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String) As Object()
        Dim inValue As EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListRequest = New EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.DeliveryMethodID = DeliveryMethodID
        inValue.WorkStationID = WorkStationID
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface cast, so the Advanced message-form member above
        ' performs the actual channel call.
        Dim retVal As EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAllDeliveryMethodWithLabelPrinterList(inValue)
        ' The caller receives only the Object array from the response wrapper. Any other fields
        ' the response may carry are dropped at this point.
        Return retVal.CustomerListAllDeliveryMethodWithLabelPrinterListResult
    End Function
    
    ''' <summary>
    ''' Async message-form implementation. It forwards the caller's request and returns the
    ''' channel's Task of the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAllDeliveryMethodWithLabelPrinterListAsync(ByVal request As EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListAllDeliveryMethodWithLabelPrinterListAsync
        Return MyBase.Channel.CustomerListAllDeliveryMethodWithLabelPrinterListAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same five-field request as the synchronous overload. It returns a Task of the
    ''' response wrapper, so the Object array is reached through
    ''' CustomerListAllDeliveryMethodWithLabelPrinterListResult once the Task completes.
    ''' </summary>
    Public Function CustomerListAllDeliveryMethodWithLabelPrinterListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListResponse)
        Dim inValue As EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListRequest = New EmailReaderService.ws.CustomerListAllDeliveryMethodWithLabelPrinterListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.DeliveryMethodID = DeliveryMethodID
        inValue.WorkStationID = WorkStationID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAllDeliveryMethodWithLabelPrinterListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-form implementation used by the flat SaleDespatchLookupList overload. The request
    ''' travels unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleDespatchLookupList(ByVal request As EmailReaderService.ws.SaleDespatchLookupListRequest) As EmailReaderService.ws.SaleDespatchLookupListResponse Implements EmailReaderService.ws.wsMainSoap.SaleDespatchLookupList
        Return MyBase.Channel.SaleDespatchLookupList(request)
    End Function
    
    ''' <summary>
    ''' Packs three values into a SaleDespatchLookupListRequest and returns the Byte array result.
    ''' This class does not interpret the bytes in any way; turning them into usable data is left
    ''' entirely to the caller.
    ''' </summary>
    Public Function SaleDespatchLookupList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.SaleDespatchLookupListRequest = New EmailReaderService.ws.SaleDespatchLookupListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        inValue.WorkStationID = WorkStationID
        ' Goes through the interface, which lands on the Advanced member above and from there on
        ' the channel. This call blocks until the reply arrives.
        Dim retVal As EmailReaderService.ws.SaleDespatchLookupListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleDespatchLookupList(inValue)
        ' An empty array and Nothing are both possible results as far as this code goes. Either
        ' one is passed to the caller without being checked.
        Return retVal.SaleDespatchLookupListResult
    End Function
    
    ''' <summary>
    ''' Async message form. It returns the channel's Task of the full
    ''' SaleDespatchLookupListResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleDespatchLookupListAsync(ByVal request As EmailReaderService.ws.SaleDespatchLookupListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleDespatchLookupListResponse) Implements EmailReaderService.ws.wsMainSoap.SaleDespatchLookupListAsync
        Return MyBase.Channel.SaleDespatchLookupListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form. It sets the same three fields as the synchronous overload, but leaves
    ''' unwrapping to the caller, who must read SaleDespatchLookupListResult after awaiting.
    ''' </summary>
    Public Function SaleDespatchLookupListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleDespatchLookupListResponse)
        Dim inValue As EmailReaderService.ws.SaleDespatchLookupListRequest = New EmailReaderService.ws.SaleDespatchLookupListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        inValue.WorkStationID = WorkStationID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleDespatchLookupListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-form implementation for the despatch lookup load operation. It is the point where
    ''' the flat overload below reaches the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleDespatchLookupLoadDataNewLoadLookups(ByVal request As EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsRequest) As EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsResponse Implements EmailReaderService.ws.wsMainSoap.SaleDespatchLookupLoadDataNewLoadLookups
        Return MyBase.Channel.SaleDespatchLookupLoadDataNewLoadLookups(request)
    End Function
    
    ''' <summary>
    ''' Nine values are copied into the request, including a whole DataSet, and the Byte array
    ''' result is returned. blInitial, the IDs and the filter string are all passed through
    ''' untouched. Any meaning they have, and any interplay between them, belongs to the service.
    ''' </summary>
    Public Function SaleDespatchLookupLoadDataNewLoadLookups(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsRequest = New EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        inValue.WorkStationID = WorkStationID
        inValue.blInitial = blInitial
        inValue.iSaleID = iSaleID
        ' The DataSet is placed on the request as the caller handed it, and it is serialized
        ' together with the rest of the message when the call is made. A large DataSet therefore
        ' enlarges every request sent this way.
        inValue.dsSaleLocal = dsSaleLocal
        inValue.sFilter = sFilter
        inValue.iStockSiteID = iStockSiteID
        inValue.iDespatchID = iDespatchID
        Dim retVal As EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleDespatchLookupLoadDataNewLoadLookups(inValue)
        ' Unwraps the Byte array result, just as SaleDespatchLookupList does, with no decoding in
        ' this class.
        Return retVal.SaleDespatchLookupLoadDataNewLoadLookupsResult
    End Function
    
    ''' <summary>
    ''' Async message form. The caller's request goes to the channel and its Task is returned as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleDespatchLookupLoadDataNewLoadLookupsAsync(ByVal request As EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsResponse) Implements EmailReaderService.ws.wsMainSoap.SaleDespatchLookupLoadDataNewLoadLookupsAsync
        Return MyBase.Channel.SaleDespatchLookupLoadDataNewLoadLookupsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async twin of the nine-argument overload. Its field assignments must stay in step with the
    ''' synchronous version, and it returns the response wrapper rather than the bytes.
    ''' </summary>
    Public Function SaleDespatchLookupLoadDataNewLoadLookupsAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsResponse)
        Dim inValue As EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsRequest = New EmailReaderService.ws.SaleDespatchLookupLoadDataNewLoadLookupsRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        inValue.WorkStationID = WorkStationID
        inValue.blInitial = blInitial
        inValue.iSaleID = iSaleID
        inValue.dsSaleLocal = dsSaleLocal
        inValue.sFilter = sFilter
        inValue.iStockSiteID = iStockSiteID
        inValue.iDespatchID = iDespatchID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleDespatchLookupLoadDataNewLoadLookupsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Direct pass-through that returns the Integer the service computes. No arithmetic or range
    ''' check is applied on this side, so a negative or zero quantity reaches the caller exactly as
    ''' the service sent it.
    ''' </summary>
    Public Function SaleDespatchGetAvailableQty(ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaleDespatchGetAvailableQty
        Return MyBase.Channel.SaleDespatchGetAvailableQty(SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of the available quantity query. Awaiting it yields the same Integer
    ''' that the synchronous form returns.
    ''' </summary>
    Public Function SaleDespatchGetAvailableQtyAsync(ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaleDespatchGetAvailableQtyAsync
        Return MyBase.Channel.SaleDespatchGetAvailableQtyAsync(SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the order and employee IDs, the Boolean switch, a description and the dealer code
    ''' in declared order. The String the service returns is passed back unchanged. How that string
    ''' reports success or failure is set by the service, not by this class.
    ''' </summary>
    Public Function LockSaleOrderForDespatch(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.LockSaleOrderForDespatch
        Return MyBase.Channel.LockSaleOrderForDespatch(SaleOrderID, EmployeeID, IsLockOrReleale, Description, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the lock call. Because the Task is not awaited here, a caller that never
    ''' awaits it cannot observe whether the lock call succeeded or failed.
    ''' </summary>
    Public Function LockSaleOrderForDespatchAsync(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.LockSaleOrderForDespatchAsync
        Return MyBase.Channel.LockSaleOrderForDespatchAsync(SaleOrderID, EmployeeID, IsLockOrReleale, Description, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Pass-through search over a date range and a dealer code. The dates are sent as given, with
    ''' no ordering or range check on this side.
    ''' </summary>
    Public Function CouriorTrackingNumbrsExportSearch(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CouriorTrackingNumbrsExportSearch
        Return MyBase.Channel.CouriorTrackingNumbrsExportSearch(DateFrom, DateTo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task of DataSet for the same three inputs.
    ''' </summary>
    Public Function CouriorTrackingNumbrsExportSearchAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CouriorTrackingNumbrsExportSearchAsync
        Return MyBase.Channel.CouriorTrackingNumbrsExportSearchAsync(DateFrom, DateTo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the caller's DataSet of changes along with the dealer code, and returns the service's
    ''' Boolean. The DataSet is not filtered down to changed rows here, so whatever it holds is what
    ''' gets serialized.
    ''' </summary>
    Public Function CustomerDeliveryStatusUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CustomerDeliveryStatusUpdate
        Return MyBase.Channel.CustomerDeliveryStatusUpdate(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the delivery status update. Its Task completes with the service's Boolean.
    ''' </summary>
    Public Function CustomerDeliveryStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CustomerDeliveryStatusUpdateAsync
        Return MyBase.Channel.CustomerDeliveryStatusUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-form implementation behind the flat TrackItemsList overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackItemsList(ByVal request As EmailReaderService.ws.TrackItemsListRequest) As EmailReaderService.ws.TrackItemsListResponse Implements EmailReaderService.ws.wsMainSoap.TrackItemsList
        Return MyBase.Channel.TrackItemsList(request)
    End Function
    
    ''' <summary>
    ''' Takes an array of trackable numbers and a dealer code, wraps them in a
    ''' TrackItemsListRequest, and returns the Byte array result. An empty or Nothing array is
    ''' stored as is, and whatever the service does with it decides the outcome.
    ''' </summary>
    Public Function TrackItemsList(ByVal TrackableNumbers() As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.TrackItemsListRequest = New EmailReaderService.ws.TrackItemsListRequest()
        ' The array is placed on the request without any filtering, de-duplication or length
        ' check. A repeated number is therefore sent as many times as it appears.
        inValue.TrackableNumbers = TrackableNumbers
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.TrackItemsListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).TrackItemsList(inValue)
        ' Only the Byte array leaves this method. The response wrapper itself is discarded.
        Return retVal.TrackItemsListResult
    End Function
    
    ''' <summary>
    ''' Async message form of TrackItemsList. It returns the channel's Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackItemsListAsync(ByVal request As EmailReaderService.ws.TrackItemsListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackItemsListResponse) Implements EmailReaderService.ws.wsMainSoap.TrackItemsListAsync
        Return MyBase.Channel.TrackItemsListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form. It fills the same two fields and returns the response wrapper, from which
    ''' the caller reads TrackItemsListResult.
    ''' </summary>
    Public Function TrackItemsListAsync(ByVal TrackableNumbers() As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackItemsListResponse)
        Dim inValue As EmailReaderService.ws.TrackItemsListRequest = New EmailReaderService.ws.TrackItemsListRequest()
        inValue.TrackableNumbers = TrackableNumbers
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackItemsListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Direct pass-through that returns the DataSet for a single trackable item ID.
    ''' </summary>
    Public Function TrackableNumberRows(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableNumberRows
        Return MyBase.Channel.TrackableNumberRows(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Non-blocking twin that yields the same DataSet through a Task.
    ''' </summary>
    Public Function TrackableNumberRowsAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberRowsAsync
        Return MyBase.Channel.TrackableNumberRowsAsync(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same two inputs as TrackableNumberRows, but it calls a separate contract operation, so the
    ''' two must not be swapped even though their signatures match.
    ''' </summary>
    Public Function TrackableNumberListForTrackableItemID(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableNumberListForTrackableItemID
        Return MyBase.Channel.TrackableNumberListForTrackableItemID(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of the list for a single item ID.
    ''' </summary>
    Public Function TrackableNumberListForTrackableItemIDAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberListForTrackableItemIDAsync
        Return MyBase.Channel.TrackableNumberListForTrackableItemIDAsync(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Third operation with this identical signature. Each one maps to its own contract member, so
    ''' picking the wrong one compiles cleanly but queries something else.
    ''' </summary>
    Public Function TrackableItemListForID(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForID
        Return MyBase.Channel.TrackableItemListForID(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of TrackableItemListForID.
    ''' </summary>
    Public Function TrackableItemListForIDAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForIDAsync
        Return MyBase.Channel.TrackableItemListForIDAsync(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' First of three existence checks, each a separate contract member with its own request type.
    ''' This variant sends the trackable number, its format type ID and the dealer code, with no
    ''' item ID. It returns the response wrapper type whose name ends in 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IsTrackableItemExist(ByVal request As EmailReaderService.ws.TrackableItemWIthoutTrackableItemID) As EmailReaderService.ws.TrackableItemWIthoutTrackableItemID1 Implements EmailReaderService.ws.wsMainSoap.IsTrackableItemExist
        Return MyBase.Channel.IsTrackableItemExist(request)
    End Function
    
    ''' <summary>
    ''' Flat overload of the first existence check. It fills three fields and returns the Boolean
    ''' result. For example, checking a number under format type 2 sends exactly those two values
    ''' plus the dealer code, and yields True or False from the service.
    ''' </summary>
    Public Function IsTrackableItemExist(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.TrackableItemWIthoutTrackableItemID = New EmailReaderService.ws.TrackableItemWIthoutTrackableItemID()
        inValue.sTrackableNumber = sTrackableNumber
        inValue.iTrackableFormatTypeID = iTrackableFormatTypeID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.TrackableItemWIthoutTrackableItemID1 = CType(Me,EmailReaderService.ws.wsMainSoap).IsTrackableItemExist(inValue)
        ' The Boolean lives in a field named after the request type rather than after the method.
        ' Renaming either one on the message types would break this line.
        Return retVal.TrackableItemWIthoutTrackableItemIDResult
    End Function
    
    ''' <summary>
    ''' Async message form of the first existence check.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IsTrackableItemExistAsync(ByVal request As EmailReaderService.ws.TrackableItemWIthoutTrackableItemID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemWIthoutTrackableItemID1) Implements EmailReaderService.ws.wsMainSoap.IsTrackableItemExistAsync
        Return MyBase.Channel.IsTrackableItemExistAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form. It returns the response wrapper, from which the caller reads
    ''' TrackableItemWIthoutTrackableItemIDResult to get the Boolean.
    ''' </summary>
    Public Function IsTrackableItemExistAsync(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemWIthoutTrackableItemID1)
        Dim inValue As EmailReaderService.ws.TrackableItemWIthoutTrackableItemID = New EmailReaderService.ws.TrackableItemWIthoutTrackableItemID()
        inValue.sTrackableNumber = sTrackableNumber
        inValue.iTrackableFormatTypeID = iTrackableFormatTypeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).IsTrackableItemExistAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Second existence check. Its request type additionally carries an item ID, and the numeric
    ''' suffix is the only thing in the name that separates it from the first check.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IsTrackableItemExist1(ByVal request As EmailReaderService.ws.TrackableItemListWIthTrackableItemID) As EmailReaderService.ws.TrackableItemListWIthTrackableItemID1 Implements EmailReaderService.ws.wsMainSoap.IsTrackableItemExist1
        Return MyBase.Channel.IsTrackableItemExist1(request)
    End Function
    
    ''' <summary>
    ''' Same as the first check plus iTrackableItemID, for four fields in total. The Boolean result
    ''' is unwrapped from the response the same way.
    ''' </summary>
    Public Function IsTrackableItemExist1(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.TrackableItemListWIthTrackableItemID = New EmailReaderService.ws.TrackableItemListWIthTrackableItemID()
        inValue.sTrackableNumber = sTrackableNumber
        inValue.iTrackableFormatTypeID = iTrackableFormatTypeID
        inValue.iTrackableItemID = iTrackableItemID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.TrackableItemListWIthTrackableItemID1 = CType(Me,EmailReaderService.ws.wsMainSoap).IsTrackableItemExist1(inValue)
        ' Reads the result field of the ...WIthTrackableItemID1 response, which has a different
        ' field name from the first check's result.
        Return retVal.TrackableItemListWIthTrackableItemIDResult
    End Function
    
    ''' <summary>
    ''' Async message form of the second existence check.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IsTrackableItemExist1Async(ByVal request As EmailReaderService.ws.TrackableItemListWIthTrackableItemID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListWIthTrackableItemID1) Implements EmailReaderService.ws.wsMainSoap.IsTrackableItemExist1Async
        Return MyBase.Channel.IsTrackableItemExist1Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat form of the four-field check. It returns the wrapper rather than the Boolean.
    ''' </summary>
    Public Function IsTrackableItemExist1Async(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListWIthTrackableItemID1)
        Dim inValue As EmailReaderService.ws.TrackableItemListWIthTrackableItemID = New EmailReaderService.ws.TrackableItemListWIthTrackableItemID()
        inValue.sTrackableNumber = sTrackableNumber
        inValue.iTrackableFormatTypeID = iTrackableFormatTypeID
        inValue.iTrackableItemID = iTrackableItemID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).IsTrackableItemExist1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Third existence check. Its request type, IsTrackableItemExistRequest, carries one field more
    ''' than the second check's request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IsTrackableItemExist2(ByVal request As EmailReaderService.ws.IsTrackableItemExistRequest) As EmailReaderService.ws.IsTrackableItemExistResponse Implements EmailReaderService.ws.wsMainSoap.IsTrackableItemExist2
        Return MyBase.Channel.IsTrackableItemExist2(request)
    End Function
    
    ''' <summary>
    ''' Adds iItemStatusID to the four inputs of the second check, for five in all. So the three
    ''' checks send three, four and five inputs, and each returns a Boolean.
    ''' </summary>
    Public Function IsTrackableItemExist2(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.IsTrackableItemExistRequest = New EmailReaderService.ws.IsTrackableItemExistRequest()
        inValue.sTrackableNumber = sTrackableNumber
        inValue.iTrackableFormatTypeID = iTrackableFormatTypeID
        inValue.iTrackableItemID = iTrackableItemID
        inValue.iItemStatusID = iItemStatusID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.IsTrackableItemExistResponse = CType(Me,EmailReaderService.ws.wsMainSoap).IsTrackableItemExist2(inValue)
        ' Unwraps IsTrackableItemExistResult. Of the three checks, this is the only one whose
        ' result field matches the operation name.
        Return retVal.IsTrackableItemExistResult
    End Function
    
    ''' <summary>
    ''' Async message form of the third existence check.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IsTrackableItemExist2Async(ByVal request As EmailReaderService.ws.IsTrackableItemExistRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.IsTrackableItemExistResponse) Implements EmailReaderService.ws.wsMainSoap.IsTrackableItemExist2Async
        Return MyBase.Channel.IsTrackableItemExist2Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat form of the five-field check. It returns the IsTrackableItemExistResponse
    ''' wrapper.
    ''' </summary>
    Public Function IsTrackableItemExist2Async(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.IsTrackableItemExistResponse)
        Dim inValue As EmailReaderService.ws.IsTrackableItemExistRequest = New EmailReaderService.ws.IsTrackableItemExistRequest()
        inValue.sTrackableNumber = sTrackableNumber
        inValue.iTrackableFormatTypeID = iTrackableFormatTypeID
        inValue.iTrackableItemID = iTrackableItemID
        inValue.iItemStatusID = iItemStatusID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).IsTrackableItemExist2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Pass-through with four IDs, a Boolean and the dealer code. The Boolean is forwarded without
    ''' any effect on this side.
    ''' </summary>
    Public Function TrackableItemListWithTrackables(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListWithTrackables
        Return MyBase.Channel.TrackableItemListWithTrackables(SiteID, LocationID, ProductID, ItemStatusID, bWithTrackableDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with identical arguments and order.
    ''' </summary>
    Public Function TrackableItemListWithTrackablesAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListWithTrackablesAsync
        Return MyBase.Channel.TrackableItemListWithTrackablesAsync(SiteID, LocationID, ProductID, ItemStatusID, bWithTrackableDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Differs from the plural-named method by one extra TrackableItemID argument placed before the
    ''' Boolean. Mixing up the two names is easy, but each method calls its own contract operation.
    ''' </summary>
    Public Function TrackableItemListWithTrackable(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListWithTrackable
        Return MyBase.Channel.TrackableItemListWithTrackable(SiteID, LocationID, ProductID, ItemStatusID, TrackableItemID, bWithTrackableDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the single-item list.
    ''' </summary>
    Public Function TrackableItemListWithTrackableAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListWithTrackableAsync
        Return MyBase.Channel.TrackableItemListWithTrackableAsync(SiteID, LocationID, ProductID, ItemStatusID, TrackableItemID, bWithTrackableDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Nine arguments, mixing Integer IDs with two strings. The order matters, because BatchNumber
    ''' and TrackableNo are both strings and swapping them would still compile.
    ''' </summary>
    Public Function TrackableItemListForInternalTransfer(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ContainerID As Integer, ByVal BatchNumber As String, ByVal GRNID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForInternalTransfer
        Return MyBase.Channel.TrackableItemListForInternalTransfer(SiteID, LocationID, ProductID, ItemStatusID, ContainerID, BatchNumber, GRNID, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the same nine arguments in the same order.
    ''' </summary>
    Public Function TrackableItemListForInternalTransferAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ContainerID As Integer, ByVal BatchNumber As String, ByVal GRNID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForInternalTransferAsync
        Return MyBase.Channel.TrackableItemListForInternalTransferAsync(SiteID, LocationID, ProductID, ItemStatusID, ContainerID, BatchNumber, GRNID, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Basic four-ID list plus the dealer code, passed straight through to the channel.
    ''' </summary>
    Public Function TrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemList
        Return MyBase.Channel.TrackableItemList(SiteID, LocationID, ProductID, ItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task for the basic list.
    ''' </summary>
    Public Function TrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListAsync
        Return MyBase.Channel.TrackableItemListAsync(SiteID, LocationID, ProductID, ItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Five arguments, with ConnectionDefinitionID placed before ProductID. Both are Integers, so a
    ''' misplaced argument compiles without complaint.
    ''' </summary>
    Public Function SimCardTrackableItemListForProduct(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SimCardTrackableItemListForProduct
        Return MyBase.Channel.SimCardTrackableItemListForProduct(SiteID, LocationID, ConnectionDefinitionID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the product-filtered list.
    ''' </summary>
    Public Function SimCardTrackableItemListForProductAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SimCardTrackableItemListForProductAsync
        Return MyBase.Channel.SimCardTrackableItemListForProductAsync(SiteID, LocationID, ConnectionDefinitionID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Product-less variant of the method above. It calls a different contract operation, not the
    ''' same one with a zero product.
    ''' </summary>
    Public Function SimCardTrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SimCardTrackableItemList
        Return MyBase.Channel.SimCardTrackableItemList(SiteID, LocationID, ConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of SimCardTrackableItemList.
    ''' </summary>
    Public Function SimCardTrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SimCardTrackableItemListAsync
        Return MyBase.Channel.SimCardTrackableItemListAsync(SiteID, LocationID, ConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same signature as SimCardTrackableItemList but a separate contract operation.
    ''' </summary>
    Public Function PINTrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PINTrackableItemList
        Return MyBase.Channel.PINTrackableItemList(SiteID, LocationID, ConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of PINTrackableItemList.
    ''' </summary>
    Public Function PINTrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PINTrackableItemListAsync
        Return MyBase.Channel.PINTrackableItemListAsync(SiteID, LocationID, ConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds a stock transfer ID to the basic four-ID filter. The parameter is forwarded under its
    ''' mint prefix exactly as written.
    ''' </summary>
    Public Function TrackableItemListForSiteDispatch(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForSiteDispatch
        Return MyBase.Channel.TrackableItemListForSiteDispatch(SiteID, LocationID, ProductID, ItemStatusID, mintStockTransferID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the site dispatch list.
    ''' </summary>
    Public Function TrackableItemListForSiteDispatchAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForSiteDispatchAsync
        Return MyBase.Channel.TrackableItemListForSiteDispatchAsync(SiteID, LocationID, ProductID, ItemStatusID, mintStockTransferID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Starts with TrackableItemID where the similar lists start with SiteID. Callers copying
    ''' argument lists between these methods must watch the first position.
    ''' </summary>
    Public Function ListWithNumber(ByVal TrackableItemID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListWithNumber
        Return MyBase.Channel.ListWithNumber(TrackableItemID, LocationID, ProductID, ItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ListWithNumber.
    ''' </summary>
    Public Function ListWithNumberAsync(ByVal TrackableItemID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListWithNumberAsync
        Return MyBase.Channel.ListWithNumberAsync(TrackableItemID, LocationID, ProductID, ItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Basic four-ID filter plus a ConnectionID, sent as a separate contract operation.
    ''' </summary>
    Public Function TrackableItemListForConnection(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForConnection
        Return MyBase.Channel.TrackableItemListForConnection(SiteID, LocationID, ProductID, ItemStatusID, ConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the connection-filtered list.
    ''' </summary>
    Public Function TrackableItemListForConnectionAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForConnectionAsync
        Return MyBase.Channel.TrackableItemListForConnectionAsync(SiteID, LocationID, ProductID, ItemStatusID, ConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-form member whose request type is TrackableItemListBySaleOrder. The suffix 1
    ''' separates it from the plain TrackableItemList contract member, which takes loose arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList1(ByVal request As EmailReaderService.ws.TrackableItemListBySaleOrder) As EmailReaderService.ws.TrackableItemListBySaleOrder1 Implements EmailReaderService.ws.wsMainSoap.TrackableItemList1
        Return MyBase.Channel.TrackableItemList1(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that fills the sale order request with six values and returns the DataSet
    ''' result. It has the same parameter shape as TrackableItemListForConnection, except that the
    ''' fifth Integer is a sale order ID.
    ''' </summary>
    Public Function TrackableItemList1(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.TrackableItemListBySaleOrder = New EmailReaderService.ws.TrackableItemListBySaleOrder()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.TrackableItemListBySaleOrder1 = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList1(inValue)
        ' Unwraps TrackableItemListBySaleOrderResult, whose name follows the request type and not
        ' the method.
        Return retVal.TrackableItemListBySaleOrderResult
    End Function
    
    ''' <summary>
    ''' Async message form of the sale order list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList1Async(ByVal request As EmailReaderService.ws.TrackableItemListBySaleOrder) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListBySaleOrder1) Implements EmailReaderService.ws.wsMainSoap.TrackableItemList1Async
        Return MyBase.Channel.TrackableItemList1Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat form. It returns the TrackableItemListBySaleOrder1 wrapper, so the DataSet comes
    ''' from its result field after the Task completes.
    ''' </summary>
    Public Function TrackableItemList1Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListBySaleOrder1)
        Dim inValue As EmailReaderService.ws.TrackableItemListBySaleOrder = New EmailReaderService.ws.TrackableItemListBySaleOrder()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Message-form member for the despatch variant of the sale order list. Like the other Advanced
    ''' members, it forwards the caller's request unchanged and returns the full response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList2(ByVal request As EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch) As EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch1 Implements EmailReaderService.ws.wsMainSoap.TrackableItemList2
        Return MyBase.Channel.TrackableItemList2(request)
    End Function
    
End Class
