' Exposes the sale-order search operations of the wsMainSoap contract as ordinary method calls.
' Each call hands its arguments to the WCF channel that ClientBase holds and returns what the
' service sends back. Operations come in two shapes. Some take one request message and return a
' response message; for these, a flat-parameter overload copies each argument into a fresh request
' and calls the request-based member through the wsMainSoap interface, and its synchronous form
' unwraps the Result property. Others declare flat parameters on the contract itself and forward
' them straight to Channel in the same order. The only state involved is the inherited channel, so
' the usual ClientBase open, faulted and closed states govern whether any of these calls can go
' through.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Flat-parameter synchronous entry for the customer-notes search. It packs the thirteen
    ''' arguments into a new request message and returns only the DataSet carried in the response,
    ''' so callers never handle the message wrapper. The call blocks until the service replies or
    ''' the channel raises an exception, and that exception is not caught here.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotes1(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        ' A fresh request is built on every call, so concurrent callers of this client never share
        ' or overwrite each other's search criteria.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesRequest = New EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesRequest()
        ' Each property is set from the parameter of the same name with no checking, so Nothing
        ' strings and any Date values, including a StartDate later than EndDate, go into the
        ' request exactly as passed.
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        ' bShowAll and bSaleSearchCall are separate Boolean properties, and setting them by name
        ' keeps them from being swapped, which the positional forwards further down do not guard
        ' against.
        inValue.bShowAll = bShowAll
        inValue.bSaleSearchCall = bSaleSearchCall
        ' strDealerCode is last in both the parameter list and the assignments. A new field on the
        ' request type needs both a parameter and an assignment here, or it goes out at its
        ' default value.
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap dispatches to the interface member that takes the request
        ' message, so the wire call is made by that member and this overload only prepares and
        ' unwraps.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNotes1(inValue)
        ' The response wrapper is dropped here and only its DataSet reaches the caller; if that
        ' property is Nothing, Nothing is returned.
        Return retVal.SaleOrderSearchForCustomerWithNotesResult
    End Function
    
    ''' <summary>
    ''' Request-message form of the async operation, marked EditorBrowsable Advanced so IntelliSense
    ''' hides it by default in favour of the flat overload below. It passes the caller's own request
    ''' object to the channel, so the caller must have filled every field it wants sent.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNotes1Async(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotes1Async
        ' The returned Task completes with the whole response message, and callers read
        ' SaleOrderSearchForCustomerWithNotesResult from it themselves.
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotes1Async(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the flat overload above. It fills the request the same way but returns
    ''' the Task of the response message rather than the DataSet, so awaiting it yields the wrapper.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotes1Async(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesResponse)
        ' Request construction and the property copies run synchronously on the calling thread
        ' before any Task exists.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesRequest = New EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesRequest()
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.bShowAll = bShowAll
        inValue.bSaleSearchCall = bSaleSearchCall
        inValue.strDealerCode = strDealerCode
        ' No Await is used and the interface member's Task is handed back as is. Exceptions thrown
        ' while starting the call propagate directly, while those reported through the Task
        ' surface when the caller awaits it.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNotes1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Contract-level operation with flat parameters. There is no request message here, so the
    ''' seventeen arguments go straight to the channel, which returns the DataSet directly.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal binvoiceDtl As Boolean, ByVal SaleOrderType As Integer, ByVal strDealerCode As String, ByVal SaleRef As String, ByVal InvoiceRef As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag
        ' Arguments are passed by position, so their order must match the wsMainSoap signature
        ' exactly. bShowAll, bSaleSearchCall and binvoiceDtl are all Boolean, and SaleRef and
        ' InvoiceRef are both String, so swapping any pair would still compile and silently send
        ' the wrong values.
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef)
    End Function
    
    ''' <summary>
    ''' Unlike the message-based async methods, this one returns Task(Of DataSet), so awaiting it
    ''' gives the search result with no wrapper to unpack.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal binvoiceDtl As Boolean, ByVal SaleOrderType As Integer, ByVal strDealerCode As String, ByVal SaleRef As String, ByVal InvoiceRef As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync
        ' Uses the same seventeen arguments in the same order as the synchronous call above, and
        ' the two must be kept in step.
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef)
    End Function
    
    ''' <summary>
    ''' This variant's parameter order differs from the method above: bAllTypes sits right after
    ''' ChannelID and there is no bSaleSearchCall. Calls should be written against this exact
    ''' signature rather than copied from the previous method.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal binvoiceDtl As Boolean, ByVal SaleOrderType As Integer, ByVal strDealerCode As String, ByVal SaleRef As String, ByVal InvoiceRef As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1
        ' Positional forward to the channel in the declared order; bShowAll and binvoiceDtl are
        ' adjacent Booleans whose swap would go unnoticed at compile time.
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef)
    End Function
    
    ''' <summary>
    ''' Task-returning form of the bAllTypes variant, yielding the DataSet directly when awaited.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal binvoiceDtl As Boolean, ByVal SaleOrderType As Integer, ByVal strDealerCode As String, ByVal SaleRef As String, ByVal InvoiceRef As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async
        ' Forwards the same seventeen arguments in the same order as the synchronous variant.
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef)
    End Function
    
    ''' <summary>
    ''' Request-message form of the fulfilment search that returns bytes, hidden from default
    ''' IntelliSense by EditorBrowsable Advanced. The flat overload below builds the request and
    ''' reaches this member through wsMainSoap.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNote(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteforSaleFulFillmentWithNote
        ' The caller's request is sent as given, and the full response message comes back with its
        ' Byte() result still inside.
        Return MyBase.Channel.SaleOrderSearchChannelByteforSaleFulFillmentWithNote(request)
    End Function
    
    ''' <summary>
    ''' Flat overload returning the raw Byte() result of the fulfilment search. It copies eighteen
    ''' arguments into a new request, calls the request-based method above through wsMainSoap, and
    ''' unwraps the byte array.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest()
        ' Both reference strings go in as given; an empty or Nothing reference is not translated
        ' into anything else by this method.
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        ' The date range is copied without checking that dtStartDate precedes dtEndDate.
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        ' CustomerOrderReferenece is spelled the same on the parameter and the request property,
        ' so renaming one side alone breaks the build.
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.strDealerCode = strDealerCode
        ' Only the fulfilment requests in this class carry isSaleFulFillment; the plain
        ' SaleOrderSearchChannelByte requests have no such field.
        inValue.isSaleFulFillment = isSaleFulFillment
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        ' Calling through the wsMainSoap cast reaches the request-based implementation above, so
        ' both overloads make the wire call in the same place.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteforSaleFulFillmentWithNote(inValue)
        ' Only the byte array is returned; the response wrapper is dropped, and a Nothing result
        ' passes through as Nothing.
        Return retVal.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult
    End Function
    
    ''' <summary>
    ''' Request-message async form, again hidden from default IntelliSense, forwarding the caller's
    ''' request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync
        ' The Task yields the response message, not the bytes.
        Return MyBase.Channel.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload that copies the same eighteen fields as the synchronous version. It
    ''' returns the Task of the response message, so callers must read
    ''' SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult after awaiting.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.strDealerCode = strDealerCode
        inValue.isSaleFulFillment = isSaleFulFillment
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        ' Dispatches through wsMainSoap to the request-based async method above and returns its
        ' Task without awaiting.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plural 'Notes' operation: the same search as the 'Note' form above plus bShowAll,
    ''' bSaleSearchCall, SupplierRespondStatus and bStartWith, with its own request and response
    ''' types. This member sends an already-prepared request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNotes(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteforSaleFulFillmentWithNotes
        ' Returns the whole response message; the flat overload below is the one that extracts the
        ' bytes.
        Return MyBase.Channel.SaleOrderSearchChannelByteforSaleFulFillmentWithNotes(request)
    End Function
    
    ''' <summary>
    ''' Flat overload for the plural operation. It copies twenty-two arguments into a new request,
    ''' sends it through the request-based method via wsMainSoap, and unwraps the Byte() result.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal SupplierRespondStatus As Integer, ByVal bStartWith As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.strDealerCode = strDealerCode
        inValue.isSaleFulFillment = isSaleFulFillment
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        ' The four fields from here down are the ones the singular 'Note' request lacks; the first
        ' eighteen assignments mirror it line for line.
        inValue.bShowAll = bShowAll
        inValue.bSaleSearchCall = bSaleSearchCall
        ' SupplierRespondStatus is an Integer copied as passed, and no set of allowed values is
        ' enforced here.
        inValue.SupplierRespondStatus = SupplierRespondStatus
        inValue.bStartWith = bStartWith
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteforSaleFulFillmentWithNotes(inValue)
        ' Hands back only the byte array from the response.
        Return retVal.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResult
    End Function
    
    ''' <summary>
    ''' Async request-message form for the plural operation, hidden from default IntelliSense and
    ''' forwarded to the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync
        Return MyBase.Channel.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload for the plural operation. It fills the same twenty-two fields as the
    ''' synchronous one and returns the response-message Task rather than the bytes.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal SupplierRespondStatus As Integer, ByVal bStartWith As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.strDealerCode = strDealerCode
        inValue.isSaleFulFillment = isSaleFulFillment
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.bShowAll = bShowAll
        inValue.bSaleSearchCall = bSaleSearchCall
        inValue.SupplierRespondStatus = SupplierRespondStatus
        inValue.bStartWith = bStartWith
        ' Routes through wsMainSoap to the request-based async member above; the Task is returned
        ' without awaiting.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Returnable-sales search with flat parameters on the contract itself, returning a DataSet. No
    ''' request message is involved, so all twenty arguments go straight to the channel.
    ''' </summary>
    Public Function SaleOrderSearchForChannelReturnableOnlyWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelReturnableOnlyWithNote
        ' Positional forward in which ReturnableSalesOnly, bAllTypes and bSaleRePrint are three
        ' consecutive Booleans. Reordering them here would compile yet change which filter the
        ' service receives.
        Return MyBase.Channel.SaleOrderSearchForChannelReturnableOnlyWithNote(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin that yields the DataSet directly, with the same twenty arguments in the
    ''' same order.
    ''' </summary>
    Public Function SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelReturnableOnlyWithNoteAsync
        Return MyBase.Channel.SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Extended returnable-sales search taking twenty-six arguments. It carries both ChannelID and
    ''' iChannelID, which are forwarded as two separate values with nothing here relating one to the
    ''' other.
    ''' </summary>
    Public Function SaleOrderSearchForChannelReturnableOnlyWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal iChannelID As Integer, ByVal bRetailReturn As Boolean, ByVal bStartWith As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelReturnableOnlyWithNotes
        ' Forwarded positionally in declared order. ChannelID and iChannelID are both Integer and
        ' sit far apart, and bShowAll, bSaleSearchCall, bRetailReturn and bStartWith are all
        ' Boolean, so a misplaced argument would compile and reach the service unnoticed.
        Return MyBase.Channel.SaleOrderSearchForChannelReturnableOnlyWithNotes(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, bShowAll, bSaleSearchCall, iChannelID, bRetailReturn, bStartWith, sProductBarCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the extended returnable-sales search, yielding the DataSet directly.
    ''' </summary>
    Public Function SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal iChannelID As Integer, ByVal bRetailReturn As Boolean, ByVal bStartWith As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelReturnableOnlyWithNotesAsync
        ' Must list the same twenty-six arguments in the same order as the synchronous call.
        Return MyBase.Channel.SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, bShowAll, bSaleSearchCall, iChannelID, bRetailReturn, bStartWith, sProductBarCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-message form of the plain channel search returning bytes, without the fulfilment
    ''' flag. It is hidden from default IntelliSense and reached by the flat overload below through
    ''' wsMainSoap.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNote(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNote
        ' Sends the caller's request unchanged and returns the full response message.
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNote(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that copies eighteen arguments, including bStartWith, into a new request. It
    ''' sends the request through the request-based method above and unwraps the Byte() result.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        ' bStartWith is passed through untouched; nothing in this client reads or interprets it.
        inValue.bStartWith = bStartWith
        inValue.strDealerCode = strDealerCode
        ' The interface cast sends inValue to the request-based implementation, keeping the actual
        ' channel call in a single method.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNote(inValue)
        ' Returns just the byte array from the response wrapper.
        Return retVal.SaleOrderSearchChannelByteWithNoteResult
    End Function
    
    ''' <summary>
    ''' Request-message async form whose Task yields the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNoteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNoteAsync
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNoteAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload filling the same eighteen fields and returning the response-message
    ''' Task. The bytes are read from SaleOrderSearchChannelByteWithNoteResult after awaiting.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.bStartWith = bStartWith
        inValue.strDealerCode = strDealerCode
        ' Returned without awaiting, so errors reported through the Task surface when the caller
        ' awaits it.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNoteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-message form of the plural channel search. As the flat overload below shows, its
    ''' request carries bShowAll and bSaleSearchCall where the singular one carries bStartWith.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNotes(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNotes
        ' Forwards the prepared request to the channel and returns the response message intact.
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNotes(request)
    End Function
    
    ''' <summary>
    ''' Flat overload with nineteen arguments. It copies them into a new request, calls the
    ''' request-based method through wsMainSoap, and unwraps the Byte() result.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        ' These two flags take the place of the singular request's bStartWith and are set by name,
        ' so their order in the list does not matter for the assignment.
        inValue.bShowAll = bShowAll
        inValue.bSaleSearchCall = bSaleSearchCall
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNotes(inValue)
        ' Only the byte array reaches the caller, and a Nothing result is returned as Nothing.
        Return retVal.SaleOrderSearchChannelByteWithNotesResult
    End Function
    
    ''' <summary>
    ''' Request-message async form for the plural channel search, hidden from default IntelliSense;
    ''' the Task yields the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNotesAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNotesAsync
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNotesAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload with the same nineteen fields, returning the response-message Task
    ''' instead of the bytes.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteWithNotesRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.bShowAll = bShowAll
        inValue.bSaleSearchCall = bSaleSearchCall
        inValue.strDealerCode = strDealerCode
        ' Dispatches to the request-based async member above through the interface and returns its
        ' Task unawaited.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNotesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-message form of the all-types channel search; the flat overload below fills it and
    ''' reaches this member through wsMainSoap.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNoteforAllTypes(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNoteforAllTypes
        ' The caller's request goes to the channel as given, and the full response comes back.
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNoteforAllTypes(request)
    End Function
    
    ''' <summary>
    ''' Flat overload with twenty arguments, where AllTypes, bWithInvoiceDetails and bStartWith
    ''' extend the singular channel search. The Byte() result is unwrapped from the response.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNoteforAllTypes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesRequest()
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sInvoiceRef = sInvoiceRef
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.sProductCode = sProductCode
        inValue.sPostCode = sPostCode
        inValue.sCustomerName = sCustomerName
        inValue.iEmployeeID = iEmployeeID
        inValue.Mobile = Mobile
        inValue.ChannelID = ChannelID
        inValue.CustomerCode = CustomerCode
        inValue.CustomerOrderReferenece = CustomerOrderReferenece
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        ' These three Boolean fields are each assigned by their own name, so the request keeps
        ' them apart even though callers pass them positionally as AllTypes, bWithInvoiceDetails,
        ' bStartWith.
        inValue.AllTypes = AllTypes
        inValue.bWithInvoiceDetails = bWithInvoiceDetails
        inValue.bStartWith = bStartWith
        inValue.strDealerCode = strDealerCode
        ' The interface cast routes the call to the request-based method above, so both forms
        ' share a single channel call.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNoteforAllTypes(inValue)
        ' Returns only SaleOrderSearchChannelByteWithNoteforAllTypesResult, discarding the
        ' wrapper.
        Return retVal.SaleOrderSearchChannelByteWithNoteforAllTypesResult
    End Function
    
    ''' <summary>
    ''' Async request-message form of the all-types search, hidden from default IntelliSense. It
    ''' takes a request the caller has filled in and returns the response-message Task, from which
    ''' the byte result must be read after awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNoteforAllTypesAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNoteforAllTypesAsync
        ' Forwards the request to the channel and returns the Task without awaiting.
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNoteforAllTypesAsync(request)
    End Function
    
End Class
