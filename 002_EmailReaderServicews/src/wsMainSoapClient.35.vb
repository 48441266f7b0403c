' Client proxy for the wsMain SOAP service: every member forwards a call to the channel held by
' the WCF ClientBase base class and returns whatever the service sends back, with no checking or
' processing of its own. Two calling styles appear. Plain operations pass their arguments straight
' to the matching channel method, and each has an Async twin that returns a Task. Message-wrapped
' operations take a single request object. For these, an extra overload accepts the individual
' values, copies them into a new request and sends it through the interface member. In the
' synchronous form, that overload then unwraps the Byte() result field from the response.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Request-typed form of the async pending-despatch search: the caller builds the request
    ''' object, and the Task completes with the whole response wrapper. EditorBrowsable Advanced
    ''' hides this overload from IntelliSense under default editor settings, which steers callers to
    ''' the parameter-list overload below; that overload still ends up calling this one.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingDespathSearchForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingDespathSearchForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDespathSearchForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingDespathSearchForManagerByteAsync
        ' MyBase.Channel is the typed channel that ClientBase provides for the wsMainSoap
        ' contract. The call goes over whatever binding and endpoint this client was built with.
        ' Communication or service faults surface as exceptions from the Task, not as return
        ' values.
        Return MyBase.Channel.PendingDespathSearchForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that takes the twelve search values separately. It is not an interface
    ''' member, so it has no Implements clause; it only builds the request for the member above.
    ''' Nothing is checked client-side: a Nothing string or a zero ID goes into the request
    ''' unchanged, and the service decides how to treat it.
    ''' </summary>
    Public Function PendingDespathSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDespathSearchForManagerByteResponse)
        ' A new request object is built on every call, so overlapping calls on the same client
        ' never share or overwrite one another's request fields.
        Dim inValue As EmailReaderService.ws.PendingDespathSearchForManagerByteRequest = New EmailReaderService.ws.PendingDespathSearchForManagerByteRequest()
        ' Each request field gets the parameter of the same name. The order of the assignments
        ' does not matter. Adding a search field needs both a new parameter and a new assignment
        ' here; otherwise the field is sent with its type's default value.
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        ' iSearchType is forwarded as a raw Integer; the meaningful values are defined by the
        ' service, not here.
        inValue.iSearchType = iSearchType
        ' iDisplayRecords has no range check here, so zero or a negative number is sent exactly as
        ' given.
        inValue.iDisplayRecords = iDisplayRecords
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        inValue.iOrderStatusID = iOrderStatusID
        inValue.iChannelID = iChannelID
        inValue.iDealerCategoryID = iDealerCategoryID
        ' The CType to the wsMainSoap interface (an explicit conversion, as Option Strict
        ' requires) selects the interface-bound member. That member is the request-typed overload
        ' above, so both overloads end in one channel call. The caller gets the response wrapper
        ' and reads its result member after awaiting.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingDespathSearchForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Synchronous request-typed allocation search. It blocks the calling thread until the service
    ''' replies or the binding's timeout elapses, then returns the full response wrapper unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingAllocationSearchForManagerByte(ByVal request As EmailReaderService.ws.PendingAllocationSearchForManagerByteRequest) As EmailReaderService.ws.PendingAllocationSearchForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingAllocationSearchForManagerByte
        ' Direct channel call; the parameter-list overload below also ends up here through the
        ' interface cast.
        Return MyBase.Channel.PendingAllocationSearchForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Eight-value form of the pending-allocation search. Unlike the despatch search, it takes no
    ''' search type, record count, order status or dealer category. Example: calling it with (1, 5,
    ''' 42, "D1", "", "", "", 0) fills the eight request fields with exactly those values, sends
    ''' them, and returns the Byte() from the response. An empty string is sent as an empty string;
    ''' it is not left out.
    ''' </summary>
    Public Function PendingAllocationSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iChannelID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.PendingAllocationSearchForManagerByteRequest = New EmailReaderService.ws.PendingAllocationSearchForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        inValue.iChannelID = iChannelID
        ' Going through the interface member means the request-typed overload above makes the
        ' actual send, so any change to how the channel is called stays in one place.
        Dim retVal As EmailReaderService.ws.PendingAllocationSearchForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingAllocationSearchForManagerByte(inValue)
        ' Only the Byte() result is handed back, and the wrapper is discarded. Callers who need
        ' the wrapper itself use the request-typed overload.
        Return retVal.PendingAllocationSearchForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Async request-typed allocation search: the Task yields the response wrapper and faults if
    ''' the channel call fails.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingAllocationSearchForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingAllocationSearchForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingAllocationSearchForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingAllocationSearchForManagerByteAsync
        Return MyBase.Channel.PendingAllocationSearchForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the eight-value overload. The request is filled on the caller's thread
    ''' before the Task is returned, so the argument values are fixed at call time. The Task yields
    ''' the response wrapper, not the Byte().
    ''' </summary>
    Public Function PendingAllocationSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iChannelID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingAllocationSearchForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.PendingAllocationSearchForManagerByteRequest = New EmailReaderService.ws.PendingAllocationSearchForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        inValue.iChannelID = iChannelID
        ' Same interface dispatch as the synchronous overload; the caller must read the result
        ' field of the awaited wrapper.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingAllocationSearchForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Synchronous request-typed pick-list search, returning the whole response wrapper from the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingPickListSearchForManagerByte(ByVal request As EmailReaderService.ws.PendingPickListSearchForManagerByteRequest) As EmailReaderService.ws.PendingPickListSearchForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingPickListSearchForManagerByte
        Return MyBase.Channel.PendingPickListSearchForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Nine-value pick-list search. Like the despatch search it has an order status and dealer
    ''' category, but it has no product barcode, search type or record count. It returns the Byte()
    ''' unwrapped from the response.
    ''' </summary>
    Public Function PendingPickListSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.PendingPickListSearchForManagerByteRequest = New EmailReaderService.ws.PendingPickListSearchForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        ' iOrderStatusID, iChannelID and iDealerCategoryID are sent as given; a zero is not
        ' treated specially on this side.
        inValue.iOrderStatusID = iOrderStatusID
        inValue.iChannelID = iChannelID
        inValue.iDealerCategoryID = iDealerCategoryID
        ' Routed through the interface, so the request-typed overload above does the send.
        Dim retVal As EmailReaderService.ws.PendingPickListSearchForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingPickListSearchForManagerByte(inValue)
        ' Unwraps the single Byte() result field, the same pattern as the allocation search.
        Return retVal.PendingPickListSearchForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Async request-typed pick-list search; the returned Task carries the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingPickListSearchForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingPickListSearchForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingPickListSearchForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingPickListSearchForManagerByteAsync
        Return MyBase.Channel.PendingPickListSearchForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async nine-value pick-list search: the request is filled now, and the Task yields the
    ''' wrapper, from which the caller reads the Byte() result.
    ''' </summary>
    Public Function PendingPickListSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingPickListSearchForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.PendingPickListSearchForManagerByteRequest = New EmailReaderService.ws.PendingPickListSearchForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        inValue.iOrderStatusID = iOrderStatusID
        inValue.iChannelID = iChannelID
        inValue.iDealerCategoryID = iDealerCategoryID
        ' The caller awaits this Task and reads the result member itself, since nothing here
        ' unwraps it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingPickListSearchForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Synchronous request-typed fulfilment-despatch search, returning the response wrapper
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingFulfillmentDespatchSearchForManagerByte(ByVal request As EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteRequest) As EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingFulfillmentDespatchSearchForManagerByte
        Return MyBase.Channel.PendingFulfillmentDespatchSearchForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' The only search in this class with a date range. dtDateFrom and dtDateTo are Date value
    ''' types, so they can never be a null reference; passing Nothing gives Date.MinValue, and that
    ''' is what the service receives. This side does not check that the start date comes before the
    ''' end date.
    ''' </summary>
    Public Function PendingFulfillmentDespatchSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iFulfillmentSupplierOrderStatusID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date) As Byte()
        Dim inValue As EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteRequest = New EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        ' iFulfillmentSupplierOrderStatusID replaces the plain order status used by the other
        ' searches; it is copied unchanged.
        inValue.iFulfillmentSupplierOrderStatusID = iFulfillmentSupplierOrderStatusID
        ' Both bounds are forwarded as given, including any time-of-day part. Whether the range
        ' includes its ends is decided by the service.
        inValue.dtDateFrom = dtDateFrom
        inValue.dtDateTo = dtDateTo
        ' Sent through the interface member, so the request-typed overload performs the channel
        ' call.
        Dim retVal As EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingFulfillmentDespatchSearchForManagerByte(inValue)
        ' Only the Byte() payload is returned to the caller.
        Return retVal.PendingFulfillmentDespatchSearchForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Async request-typed fulfilment-despatch search; the Task completes with the response
    ''' wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingFulfillmentDespatchSearchForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingFulfillmentDespatchSearchForManagerByteAsync
        Return MyBase.Channel.PendingFulfillmentDespatchSearchForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async ten-value form. The request, including both dates, is built before the Task is
    ''' returned, and the awaited result is the wrapper, not the Byte().
    ''' </summary>
    Public Function PendingFulfillmentDespatchSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iFulfillmentSupplierOrderStatusID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteRequest = New EmailReaderService.ws.PendingFulfillmentDespatchSearchForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        inValue.iFulfillmentSupplierOrderStatusID = iFulfillmentSupplierOrderStatusID
        inValue.dtDateFrom = dtDateFrom
        inValue.dtDateTo = dtDateTo
        ' Same dispatch as the synchronous form; unwrapping is left to the caller.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingFulfillmentDespatchSearchForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes with the dealer code and returns the service's Integer result.
    ''' The meaning of that number is defined by the service. This is the first of the
    ''' plain-argument operations: no request wrapper, and arguments are passed straight through.
    ''' </summary>
    Public Function SaleOrderDetailSaveWarehouseStatus(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailSaveWarehouseStatus
        Return MyBase.Channel.SaleOrderDetailSaveWarehouseStatus(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin: the Task(Of Integer) completes with the same Integer, or faults if the call
    ''' fails.
    ''' </summary>
    Public Function SaleOrderDetailSaveWarehouseStatusAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailSaveWarehouseStatusAsync
        Return MyBase.Channel.SaleOrderDetailSaveWarehouseStatusAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' sSaleOrderIDs is a single String, not an array, unlike the credit-control methods further
    ''' down, which take Integer(). Whatever list format the service expects must already be encoded
    ''' in the string by the caller; it is not parsed or checked here.
    ''' </summary>
    Public Function SaleOrderPickListPrintBatchUpdate(ByVal sSaleOrderIDs As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderPickListPrintBatchUpdate
        Return MyBase.Channel.SaleOrderPickListPrintBatchUpdate(sSaleOrderIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the Task yields the DataSet the service returns for the batch update.
    ''' </summary>
    Public Function SaleOrderPickListPrintBatchUpdateAsync(ByVal sSaleOrderIDs As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderPickListPrintBatchUpdateAsync
        Return MyBase.Channel.SaleOrderPickListPrintBatchUpdateAsync(sSaleOrderIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by one sale order ID and returns the service's DataSet as received.
    ''' </summary>
    Public Function PickListLocationList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PickListLocationList
        Return MyBase.Channel.PickListLocationList(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the pick-list location lookup.
    ''' </summary>
    Public Function PickListLocationListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PickListLocationListAsync
        Return MyBase.Channel.PickListLocationListAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten filters forwarded by position. The channel call matches arguments by order, not by name.
    ''' If the interface's parameter order changed and this call did not, values would silently go
    ''' to the wrong service parameters whenever the types match, and most of these are Integer.
    ''' </summary>
    Public Function SaleOrderPayments(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderPayments
        Return MyBase.Channel.SaleOrderPayments(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID)
    End Function
    
    ''' <summary>
    ''' Async twin with the same ten positional arguments in the same order.
    ''' </summary>
    Public Function SaleOrderPaymentsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderPaymentsAsync
        Return MyBase.Channel.SaleOrderPaymentsAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID)
    End Function
    
    ''' <summary>
    ''' Same ten filters as SaleOrderPayments, with intApplicationID added last; the positional
    ''' forwarding keeps that order.
    ''' </summary>
    Public Function SaleOrderPaymentsAsApplicationType(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer, ByVal intApplicationID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderPaymentsAsApplicationType
        Return MyBase.Channel.SaleOrderPaymentsAsApplicationType(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, intApplicationID)
    End Function
    
    ''' <summary>
    ''' Async twin of the application-type payments call, with intApplicationID still in the last
    ''' position.
    ''' </summary>
    Public Function SaleOrderPaymentsAsApplicationTypeAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer, ByVal intApplicationID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderPaymentsAsApplicationTypeAsync
        Return MyBase.Channel.SaleOrderPaymentsAsApplicationTypeAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, intApplicationID)
    End Function
    
    ''' <summary>
    ''' Has exactly the same parameter list as SaleOrderPayments but calls the SaleOrderDetail
    ''' operation, so only the operation name tells the two apart.
    ''' </summary>
    Public Function SaleOrderDetail(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetail
        Return MyBase.Channel.SaleOrderDetail(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID)
    End Function
    
    ''' <summary>
    ''' Async twin of SaleOrderDetail.
    ''' </summary>
    Public Function SaleOrderDetailAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailAsync
        Return MyBase.Channel.SaleOrderDetailAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID)
    End Function
    
    ''' <summary>
    ''' iSaleOrderID and iConnectionID are both forwarded; which combination the service uses as a
    ''' filter is not decided here.
    ''' </summary>
    Public Function SaleOrderConnectionList(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderConnectionList
        Return MyBase.Channel.SaleOrderConnectionList(iSaleOrderID, iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the connection list.
    ''' </summary>
    Public Function SaleOrderConnectionListAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderConnectionListAsync
        Return MyBase.Channel.SaleOrderConnectionListAsync(iSaleOrderID, iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same signature as SaleOrderConnectionList; only the target operation differs, so swapping
    ''' one for the other compiles without complaint.
    ''' </summary>
    Public Function SaleOrderConnectionListForReconciliation(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderConnectionListForReconciliation
        Return MyBase.Channel.SaleOrderConnectionListForReconciliation(iSaleOrderID, iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the reconciliation connection list.
    ''' </summary>
    Public Function SaleOrderConnectionListForReconciliationAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderConnectionListForReconciliationAsync
        Return MyBase.Channel.SaleOrderConnectionListForReconciliationAsync(iSaleOrderID, iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DataSet-returning search for pending fulfilment invoices. The Byte overloads below take the
    ''' same four values but send them as a wrapped request.
    ''' </summary>
    Public Function SaleOrderSearchForPendingFulfilmentInvoice(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForPendingFulfilmentInvoice
        Return MyBase.Channel.SaleOrderSearchForPendingFulfilmentInvoice(iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef)
    End Function
    
    ''' <summary>
    ''' Async twin returning Task(Of DataSet).
    ''' </summary>
    Public Function SaleOrderSearchForPendingFulfilmentInvoiceAsync(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForPendingFulfilmentInvoiceAsync
        Return MyBase.Channel.SaleOrderSearchForPendingFulfilmentInvoiceAsync(iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef)
    End Function
    
    ''' <summary>
    ''' Synchronous request-typed form of the Byte variant of the pending fulfilment invoice search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForPendingFulfilmentInvoiceByte(ByVal request As EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteRequest) As EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForPendingFulfilmentInvoiceByte
        Return MyBase.Channel.SaleOrderSearchForPendingFulfilmentInvoiceByte(request)
    End Function
    
    ''' <summary>
    ''' Four-value form: copies the values into a request, sends it and returns just the Byte()
    ''' result. The parameter SaleOrderRef has no type prefix, which matches the request field it is
    ''' copied to.
    ''' </summary>
    Public Function SaleOrderSearchForPendingFulfilmentInvoiceByte(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteRequest = New EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteRequest()
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.SaleOrderRef = SaleOrderRef
        ' Dispatched through the interface so the request-typed overload makes the channel call.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForPendingFulfilmentInvoiceByte(inValue)
        ' Returns the Byte() payload; the wrapper is discarded.
        Return retVal.SaleOrderSearchForPendingFulfilmentInvoiceByteResult
    End Function
    
    ''' <summary>
    ''' Async request-typed Byte variant; the Task yields the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForPendingFulfilmentInvoiceByteAsync
        Return MyBase.Channel.SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async four-value form: the request is built immediately, and the caller reads the Byte()
    ''' from the awaited wrapper.
    ''' </summary>
    Public Function SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteRequest = New EmailReaderService.ws.SaleOrderSearchForPendingFulfilmentInvoiceByteRequest()
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.SaleOrderRef = SaleOrderRef
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' iFulfilmentOrderID selects the order, and iStockSiteID and strDealerCode are sent with it
    ''' unchanged.
    ''' </summary>
    Public Function SaleOrderSearchForFulfilmentInvoice(ByVal iFulfilmentOrderID As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForFulfilmentInvoice
        Return MyBase.Channel.SaleOrderSearchForFulfilmentInvoice(iFulfilmentOrderID, iStockSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the fulfilment invoice search.
    ''' </summary>
    Public Function SaleOrderSearchForFulfilmentInvoiceAsync(ByVal iFulfilmentOrderID As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForFulfilmentInvoiceAsync
        Return MyBase.Channel.SaleOrderSearchForFulfilmentInvoiceAsync(iFulfilmentOrderID, iStockSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The date arguments dFromDate and dToDate come in the middle of the positional list, after
    ''' the three ID filters. Callers that pass arguments by position must keep that order.
    ''' </summary>
    Public Function CommissionDiscrepancySummary(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionDiscrepancySummary
        Return MyBase.Channel.CommissionDiscrepancySummary(iServiceProvider, iNetworkID, iChannelID, dFromDate, dToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the discrepancy summary, with identical argument order.
    ''' </summary>
    Public Function CommissionDiscrepancySummaryAsync(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionDiscrepancySummaryAsync
        Return MyBase.Channel.CommissionDiscrepancySummaryAsync(iServiceProvider, iNetworkID, iChannelID, dFromDate, dToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Extends the summary's filters with iDealerID and two string filters placed before the dates,
    ''' so it is not a simple append to the summary's list. For example, the fourth argument is
    ''' iDealerID here but dFromDate in CommissionDiscrepancySummary.
    ''' </summary>
    Public Function CommissionDiscrepancyAnalysis(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal iDealerID As Integer, ByVal sConnectionType As String, ByVal sDiscrepancyType As String, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionDiscrepancyAnalysis
        Return MyBase.Channel.CommissionDiscrepancyAnalysis(iServiceProvider, iNetworkID, iChannelID, iDealerID, sConnectionType, sDiscrepancyType, dFromDate, dToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the discrepancy analysis.
    ''' </summary>
    Public Function CommissionDiscrepancyAnalysisAsync(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal iDealerID As Integer, ByVal sConnectionType As String, ByVal sDiscrepancyType As String, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionDiscrepancyAnalysisAsync
        Return MyBase.Channel.CommissionDiscrepancyAnalysisAsync(iServiceProvider, iNetworkID, iChannelID, iDealerID, sConnectionType, sDiscrepancyType, dFromDate, dToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as SaleOrderDetailSaveWarehouseStatus: a DataSet of changes goes in, and an
    ''' Integer from the service comes out.
    ''' </summary>
    Public Function SaleOrderDetailSaveUndoAllocation(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailSaveUndoAllocation
        Return MyBase.Channel.SaleOrderDetailSaveUndoAllocation(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the Task(Of Integer) carries the service's result.
    ''' </summary>
    Public Function SaleOrderDetailSaveUndoAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailSaveUndoAllocationAsync
        Return MyBase.Channel.SaleOrderDetailSaveUndoAllocationAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A Sub, so there is no result to inspect; failures reach the caller only as exceptions raised
    ''' by the channel.
    ''' </summary>
    Public Sub SaleOrderDetailUpdateManualAllocation(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailUpdateManualAllocation
        MyBase.Channel.SaleOrderDetailUpdateManualAllocation(sSaleOrderID, iSiteID, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Returns a non-generic Task with no value. Awaiting it is the only way the caller observes a
    ''' fault.
    ''' </summary>
    Public Function SaleOrderDetailUpdateManualAllocationAsync(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailUpdateManualAllocationAsync
        Return MyBase.Channel.SaleOrderDetailUpdateManualAllocationAsync(sSaleOrderID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bUndoPickListAllocated is a Boolean switch forwarded unchanged with the ID string.
    ''' sSaleOrderID is a String here, as in the manual allocation call above, not an Integer.
    ''' </summary>
    Public Sub SaleOrderDetailUpdateManualUndoAllocation(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal bUndoPickListAllocated As Boolean, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailUpdateManualUndoAllocation
        MyBase.Channel.SaleOrderDetailUpdateManualUndoAllocation(sSaleOrderID, iSiteID, bUndoPickListAllocated, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Async twin, again a valueless Task.
    ''' </summary>
    Public Function SaleOrderDetailUpdateManualUndoAllocationAsync(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal bUndoPickListAllocated As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailUpdateManualUndoAllocationAsync
        Return MyBase.Channel.SaleOrderDetailUpdateManualUndoAllocationAsync(sSaleOrderID, iSiteID, bUndoPickListAllocated, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SOIDs sends several sale order IDs in one call as an Integer array. The array is forwarded
    ''' as it is, so an empty array or Nothing reaches the service unchanged. The single Boolean
    ''' reply covers the whole batch; there is no result per ID.
    ''' </summary>
    Public Function SaleOrderCreditControlApproved(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderCreditControlApproved
        Return MyBase.Channel.SaleOrderCreditControlApproved(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the Task(Of Boolean) carries the batch result.
    ''' </summary>
    Public Function SaleOrderCreditControlApprovedAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderCreditControlApprovedAsync
        Return MyBase.Channel.SaleOrderCreditControlApprovedAsync(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same six parameters and Boolean result as SaleOrderCreditControlApproved, but calls the move
    ''' operation; the two are told apart only by the operation called.
    ''' </summary>
    Public Function SaleOrderMoveCreditControl(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderMoveCreditControl
        Return MyBase.Channel.SaleOrderMoveCreditControl(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the credit-control move.
    ''' </summary>
    Public Function SaleOrderMoveCreditControlAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderMoveCreditControlAsync
        Return MyBase.Channel.SaleOrderMoveCreditControlAsync(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Compared with the credit-control calls, this adds SalorderTypeID between CountryID and
    ''' strDealerCode. The parameter is forwarded under the name exactly as spelled.
    ''' </summary>
    Public Function SaleOrderAuthorise(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal SalorderTypeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderAuthorise
        Return MyBase.Channel.SaleOrderAuthorise(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, SalorderTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the authorise call, with the same seven positional arguments.
    ''' </summary>
    Public Function SaleOrderAuthoriseAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal SalorderTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderAuthoriseAsync
        Return MyBase.Channel.SaleOrderAuthoriseAsync(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, SalorderTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SaleOrderValidate and SaleOrderIdentityCheck share one shape: an ID array, an employee, one
    ''' operation-specific ID, a dealer code and a Boolean reply.
    ''' </summary>
    Public Function SaleOrderValidate(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal OrderValidateID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderValidate
        Return MyBase.Channel.SaleOrderValidate(SOIDs, EmployeeID, OrderValidateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the validate call.
    ''' </summary>
    Public Function SaleOrderValidateAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal OrderValidateID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderValidateAsync
        Return MyBase.Channel.SaleOrderValidateAsync(SOIDs, EmployeeID, OrderValidateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Identity-check variant of the batch action; IdentityCheckID takes the position
    ''' OrderValidateID has in SaleOrderValidate.
    ''' </summary>
    Public Function SaleOrderIdentityCheck(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal IdentityCheckID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderIdentityCheck
        Return MyBase.Channel.SaleOrderIdentityCheck(SOIDs, EmployeeID, IdentityCheckID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the identity check.
    ''' </summary>
    Public Function SaleOrderIdentityCheckAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal IdentityCheckID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderIdentityCheckAsync
        Return MyBase.Channel.SaleOrderIdentityCheckAsync(SOIDs, EmployeeID, IdentityCheckID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' InternalNote is the only free-text argument among the batch order actions. It is sent as
    ''' written, with no length or content check here.
    ''' </summary>
    Public Function SaleOrderReject(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal InternalNote As String, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderReject
        Return MyBase.Channel.SaleOrderReject(SOIDs, EmployeeID, InternalNote, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the reject call.
    ''' </summary>
    Public Function SaleOrderRejectAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal InternalNote As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderRejectAsync
        Return MyBase.Channel.SaleOrderRejectAsync(SOIDs, EmployeeID, InternalNote, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DataSet form of the rejected-order list. Its last parameter is DealerCode, not strDealerCode
    ''' as elsewhere. WithSaleOrderValue is a Boolean flag forwarded unchanged, and the Byte
    ''' overloads below copy these same ten values into request fields of the same names.
    ''' </summary>
    Public Function RejectedOrderListForManager(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RejectedOrderListForManager
        Return MyBase.Channel.RejectedOrderListForManager(SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin returning Task(Of DataSet).
    ''' </summary>
    Public Function RejectedOrderListForManagerAsync(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RejectedOrderListForManagerAsync
        Return MyBase.Channel.RejectedOrderListForManagerAsync(SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode)
    End Function
    
    ''' <summary>
    ''' Synchronous request-typed Byte variant of the rejected-order list, returning the whole
    ''' response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RejectedOrderListForManagerByte(ByVal request As EmailReaderService.ws.RejectedOrderListForManagerByteRequest) As EmailReaderService.ws.RejectedOrderListForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.RejectedOrderListForManagerByte
        Return MyBase.Channel.RejectedOrderListForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Ten-value form of the rejected-order Byte list: the values fill the request one for one, and
    ''' only the Byte() result is returned.
    ''' </summary>
    Public Function RejectedOrderListForManagerByte(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.RejectedOrderListForManagerByteRequest = New EmailReaderService.ws.RejectedOrderListForManagerByteRequest()
        inValue.SOReference = SOReference
        inValue.SiteID = SiteID
        inValue.ChannelID = ChannelID
        ' DateFrom and DateTo are copied as Date values; the range is not checked here.
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.CustomerName = CustomerName
        inValue.SaleOrderTypeID = SaleOrderTypeID
        inValue.EmployeeID = EmployeeID
        inValue.WithSaleOrderValue = WithSaleOrderValue
        inValue.DealerCode = DealerCode
        ' Routed through the interface member so the request-typed overload makes the channel
        ' call.
        Dim retVal As EmailReaderService.ws.RejectedOrderListForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).RejectedOrderListForManagerByte(inValue)
        ' The caller gets only the Byte() payload from the response.
        Return retVal.RejectedOrderListForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Async request-typed Byte variant; the Task completes with the wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RejectedOrderListForManagerByteAsync(ByVal request As EmailReaderService.ws.RejectedOrderListForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RejectedOrderListForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.RejectedOrderListForManagerByteAsync
        Return MyBase.Channel.RejectedOrderListForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async ten-value form: the request is filled before the Task is returned, and the caller
    ''' unwraps the Byte() after awaiting.
    ''' </summary>
    Public Function RejectedOrderListForManagerByteAsync(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RejectedOrderListForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.RejectedOrderListForManagerByteRequest = New EmailReaderService.ws.RejectedOrderListForManagerByteRequest()
        inValue.SOReference = SOReference
        inValue.SiteID = SiteID
        inValue.ChannelID = ChannelID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.CustomerName = CustomerName
        inValue.SaleOrderTypeID = SaleOrderTypeID
        inValue.EmployeeID = EmployeeID
        inValue.WithSaleOrderValue = WithSaleOrderValue
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).RejectedOrderListForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code; the profile detail call below adds a ProfileID.
    ''' </summary>
    Public Function URUProfileList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.URUProfileList
        Return MyBase.Channel.URUProfileList(strDealerCode)
    End Function
    
    Public Function URUProfileListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.URUProfileListAsync
        Return MyBase.Channel.URUProfileListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The method name matches the contract's spelling exactly. Renaming it here breaks the
    ''' Implements clause unless the interface member is renamed as well.
    ''' </summary>
    Public Function URUProfileDeatailList(ByVal ProfileID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.URUProfileDeatailList
        Return MyBase.Channel.URUProfileDeatailList(ProfileID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the profile detail lookup.
    ''' </summary>
    Public Function URUProfileDeatailListAsync(ByVal ProfileID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.URUProfileDeatailListAsync
        Return MyBase.Channel.URUProfileDeatailListAsync(ProfileID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Synchronous history lookup for one sale order ID, returning the service's DataSet as
    ''' received.
    ''' </summary>
    Public Function SaleOrderHistoryList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderHistoryList
        Return MyBase.Channel.SaleOrderHistoryList(iSaleOrderID, strDealerCode)
    End Function
    
End Class
