
' Sends sale-order and pending-despatch searches from the e-mail reader service to the remote
' wsMain SOAP service over a WCF channel, with most searches offered in a blocking form and a
' Task-returning form. Members that take a single request object implement the wsMainSoap contract
' and pass that object unchanged to MyBase.Channel. The flat-parameter overloads of the
' byte-returning searches build the request object field by field, then call back into the
' contract through CType(Me, wsMainSoap), so the call goes through one implementing member before
' it reaches the channel. The blocking overloads return only the result property, while the Async
' overloads return the whole response task. The DataSet-returning searches have flat signatures in
' the contract itself, so they forward their arguments by position with no wrapper, and since no
' member catches anything, faults and communication errors from the channel reach the caller
' unchanged.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Task-returning flat overload of the twenty-argument byte search. It packs its arguments into
    ''' a SaleOrderSearchChannelByteWithNoteforAllTypesRequest and returns the response task without
    ''' unwrapping it, so the awaiting caller must read the byte result from the response object
    ''' itself.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNoteforAllTypesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypesResponse)
        ' A new request object is built on every call, so concurrent callers never share argument
        ' state. Each property is set by name, so the order of the assignments below does not
        ' matter; only the pairing of each argument with its property does.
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
        inValue.AllTypes = AllTypes
        inValue.bWithInvoiceDetails = bWithInvoiceDetails
        inValue.bStartWith = bStartWith
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap dispatches to this class's implementation of the contract
        ' member instead of calling the channel here. This keeps a single path to MyBase.Channel
        ' for both the flat form and the request-object form.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNoteforAllTypesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the twenty-five-argument search, implementing the contract member.
    ''' The EditorBrowsable Advanced attribute hides it from default IntelliSense listings, which
    ''' points callers to the flat overload below, but it stays fully callable.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNoteforAllType(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNoteforAllType
        ' Passes the request straight to the WCF channel. A service fault or transport failure
        ' comes back to the caller as an exception, because nothing in this class catches it.
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNoteforAllType(request)
    End Function
    
    ''' <summary>
    ''' Blocking flat overload that returns only the raw byte payload. It takes the same twenty
    ''' values as the forAllTypes search and adds bSaleSearchCall, bShowAll, SupplierResponseStatus,
    ''' SaleOrderType and sPORef, with bStartWith and sPORef placed before the closing
    ''' strDealerCode.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNoteforAllType(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String) As Byte()
        ' Every argument is copied as given, including Nothing strings and zero integers. The
        ' client does no defaulting or checking, so the service receives exactly what the caller
        ' passed.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeRequest()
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
        inValue.AllTypes = AllTypes
        inValue.bWithInvoiceDetails = bWithInvoiceDetails
        inValue.bSaleSearchCall = bSaleSearchCall
        inValue.bShowAll = bShowAll
        inValue.SupplierResponseStatus = SupplierResponseStatus
        inValue.SaleOrderType = SaleOrderType
        inValue.bStartWith = bStartWith
        inValue.sPORef = sPORef
        inValue.strDealerCode = strDealerCode
        ' Goes through the request-object member above and blocks until the channel returns the
        ' response.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNoteforAllType(inValue)
        ' Only the result property is returned. If the response itself were Nothing, reading the
        ' property here would throw a NullReferenceException; if the response is valid but its
        ' byte array is Nothing, that Nothing is returned as is.
        Return retVal.SaleOrderSearchChannelByteWithNoteforAllTypeResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member, hidden from default editor listings like its
    ''' blocking twin. The returned task completes with the response, or faults with the channel's
    ''' exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteWithNoteforAllTypeAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteWithNoteforAllTypeAsync
        ' Returns the channel's task directly without awaiting it, so any failure in the remote
        ' call is seen when the caller awaits the task.
        Return MyBase.Channel.SaleOrderSearchChannelByteWithNoteforAllTypeAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the blocking flat overload above, with the identical argument list.
    ''' Unlike that overload, it returns the whole response, so the caller must read
    ''' SaleOrderSearchChannelByteWithNoteforAllTypeResult after awaiting.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteWithNoteforAllTypeAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeResponse)
        ' Same property-by-property copy as the blocking overload. If a field is added to this
        ' request, both overloads need the same new assignment, or the two forms will send
        ' different requests for the same arguments.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteWithNoteforAllTypeRequest()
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
        inValue.AllTypes = AllTypes
        inValue.bWithInvoiceDetails = bWithInvoiceDetails
        inValue.bSaleSearchCall = bSaleSearchCall
        inValue.bShowAll = bShowAll
        inValue.SupplierResponseStatus = SupplierResponseStatus
        inValue.SaleOrderType = SaleOrderType
        inValue.bStartWith = bStartWith
        inValue.sPORef = sPORef
        inValue.strDealerCode = strDealerCode
        ' Routed through the contract's Async member, so the request reaches the channel on the
        ' same path as a direct request-object call.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteWithNoteforAllTypeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The DataSet-returning searches take flat parameters in the contract itself, so there is no
    ''' request wrapper. The eighteen arguments go to the channel in declaration order, ending with
    ''' bStartWith and strDealerCode.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNote
        ' Forwarding is by position. Swapping two arguments of the same type here, such as
        ' sSaleOrderRef and sInvoiceRef or iSiteID and iOrderStatusID, would still compile but
        ' would send each value in the other's slot.
        Return MyBase.Channel.SaleOrderSearchForChannelWithNote(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the same DataSet search. The task resolves to the DataSet itself, so there is
    ''' no response wrapper to unwrap.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNoteAsync
        Return MyBase.Channel.SaleOrderSearchForChannelWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Nineteen-argument variant that uses bShowAll and bSaleSearchCall instead of bStartWith. Here
    ''' bShowAll comes before bSaleSearchCall, the reverse of their order in the
    ''' twenty-five-argument searches, so callers moving between the two must swap those Boolean
    ''' arguments.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNotes
        Return MyBase.Channel.SaleOrderSearchForChannelWithNotes(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form that forwards the same nineteen arguments in the same order as the blocking member
    ''' above, including the bShowAll-then-bSaleSearchCall order.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNotesAsync
        Return MyBase.Channel.SaleOrderSearchForChannelWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DataSet counterpart of the twenty-argument byte search at the top of the class. It takes the
    ''' same arguments in the same order, but the result arrives as a DataSet rather than a byte
    ''' array inside a response object.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNoteforAllTypes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNoteforAllTypes
        Return MyBase.Channel.SaleOrderSearchForChannelWithNoteforAllTypes(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the twenty-argument DataSet search, forwarding its arguments by position like
    ''' its blocking twin.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNoteforAllTypesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNoteforAllTypesAsync
        Return MyBase.Channel.SaleOrderSearchForChannelWithNoteforAllTypesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DataSet counterpart of the twenty-five-argument byte search. Both take identical parameter
    ''' lists, so a caller can switch between the two result shapes without reordering anything.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNoteforAllType(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNoteforAllType
        Return MyBase.Channel.SaleOrderSearchForChannelWithNoteforAllType(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the twenty-five-argument DataSet search; the arguments reach the channel in
    ''' exactly the order declared here.
    ''' </summary>
    Public Function SaleOrderSearchForChannelWithNoteforAllTypeAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelWithNoteforAllTypeAsync
        Return MyBase.Channel.SaleOrderSearchForChannelWithNoteforAllTypeAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Variant that drops Note and LoginUser and instead carries five Boolean switches
    ''' (ReturnableSalesOnly, bAllTypes, bSaleRePrint, bWithDespatchIDsForReprint,
    ''' bWithInvoiceIDsForReprint) before strDealerCode. With five Booleans in a row, a misplaced
    ''' argument compiles silently, so the order must stay matched to the contract.
    ''' </summary>
    Public Function SaleOrderSearchForChannelReturnableOnly(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal bWithDespatchIDsForReprint As Boolean, ByVal bWithInvoiceIDsForReprint As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelReturnableOnly
        Return MyBase.Channel.SaleOrderSearchForChannelReturnableOnly(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, bWithDespatchIDsForReprint, bWithInvoiceIDsForReprint, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form with the same twenty arguments in the same order, resolving to the DataSet the
    ''' channel returns.
    ''' </summary>
    Public Function SaleOrderSearchForChannelReturnableOnlyAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal bWithDespatchIDsForReprint As Boolean, ByVal bWithInvoiceIDsForReprint As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForChannelReturnableOnlyAsync
        Return MyBase.Channel.SaleOrderSearchForChannelReturnableOnlyAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, bWithDespatchIDsForReprint, bWithInvoiceIDsForReprint, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the fifteen-argument byte search, hidden from default editor
    ''' listings. It implements the contract member and hands the request to the channel untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByte(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByte
        ' The response returned here is the object that the blocking flat overload below unwraps.
        Return MyBase.Channel.SaleOrderSearchChannelByte(request)
    End Function
    
    ''' <summary>
    ''' Blocking flat overload with the smallest search argument set in this class: the fourteen
    ''' shared filters plus strDealerCode, with no Note, LoginUser or Boolean switches.
    ''' </summary>
    Public Function SaleOrderSearchChannelByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String) As Byte()
        ' A new request object is built per call and nothing is cached between searches, so
        ' repeated calls with the same filters each make their own round trip to the service.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteRequest()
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
        ' Re-enters this class through the contract, reaching the request-object member above and
        ' from there the channel.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByte(inValue)
        ' Returning only the result means the blocking caller never sees the response type; a
        ' caller that needs the response object uses the request-object member instead.
        Return retVal.SaleOrderSearchChannelByteResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member; it returns the channel's task as is, without
    ''' awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteAsync
        Return MyBase.Channel.SaleOrderSearchChannelByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload that fills the same fifteen request properties as its blocking twin but
    ''' returns the response task; the caller reads SaleOrderSearchChannelByteResult after awaiting.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteRequest()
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
        ' Dispatches through the contract's Async member, which forwards to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the fulfilment search, hidden from default listings. It implements
    ''' the contract and passes the request unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteforSaleFulFillment(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentRequest) As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteforSaleFulFillment
        Return MyBase.Channel.SaleOrderSearchChannelByteforSaleFulFillment(request)
    End Function
    
    ''' <summary>
    ''' Takes the same fifteen arguments as the plain byte search, with isSaleFulFillment appended
    ''' last, so a call to the plain search extends to this one by adding one trailing Boolean.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteforSaleFulFillment(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean) As Byte()
        ' The fulfilment request carries all fifteen filter fields of the plain search, plus the
        ' isSaleFulFillment flag set below.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentRequest()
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
        ' Routed through the request-object member above, so both overloads share one call into
        ' the channel.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteforSaleFulFillment(inValue)
        ' Only the fulfilment result bytes go back to the caller; the response wrapper is
        ' discarded.
        Return retVal.SaleOrderSearchChannelByteforSaleFulFillmentResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object fulfilment member; the channel's task is passed back without
    ''' awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchChannelByteforSaleFulFillmentAsync
        Return MyBase.Channel.SaleOrderSearchChannelByteforSaleFulFillmentAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload with the same sixteen arguments. The returned task yields the whole
    ''' response, whose SaleOrderSearchChannelByteforSaleFulFillmentResult holds the bytes.
    ''' </summary>
    Public Function SaleOrderSearchChannelByteforSaleFulFillmentAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentResponse)
        ' These assignments must stay in step with the blocking overload's assignments, so that
        ' both forms send the same request for the same arguments.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentRequest = New EmailReaderService.ws.SaleOrderSearchChannelByteforSaleFulFillmentRequest()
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
        ' Goes through the contract's Async member rather than calling MyBase.Channel directly.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchChannelByteforSaleFulFillmentAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Warehouse-status search taking four flat values, which are forwarded by position.
    ''' iWarehouseStatus, iStockSiteID and LogedInEmployeeID are all Integers, so a swap between
    ''' them would compile without warning.
    ''' </summary>
    Public Function SaleOrderSearchByWarehouseStatus(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByWarehouseStatus
        Return MyBase.Channel.SaleOrderSearchByWarehouseStatus(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form with the same four arguments, resolving to the DataSet from the channel.
    ''' </summary>
    Public Function SaleOrderSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByWarehouseStatusAsync
        Return MyBase.Channel.SaleOrderSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the warehouse-status byte search, hidden from default listings; it
    ''' implements the contract member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByWarehouseStatusByte(ByVal request As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteRequest) As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByWarehouseStatusByte
        Return MyBase.Channel.SaleOrderSearchByWarehouseStatusByte(request)
    End Function
    
    ''' <summary>
    ''' For example, SaleOrderSearchByWarehouseStatusByte(2, 5, 10, "D1") builds a request with
    ''' iWarehouseStatus 2, iStockSiteID 5, LogedInEmployeeID 10 and strDealerCode "D1", sends it
    ''' through the contract, and returns the byte array from the response.
    ''' </summary>
    Public Function SaleOrderSearchByWarehouseStatusByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        ' Only four properties are set, so this request carries none of the date-range or
        ' reference filters used by the sale-order searches above.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteRequest = New EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Blocks until the request-object member returns the response from the channel.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByWarehouseStatusByte(inValue)
        ' Returns only the result bytes from the response.
        Return retVal.SaleOrderSearchByWarehouseStatusByteResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member, returned without awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByWarehouseStatusByteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByWarehouseStatusByteAsync
        Return MyBase.Channel.SaleOrderSearchByWarehouseStatusByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload with the same four arguments; the caller awaits the task and reads
    ''' SaleOrderSearchByWarehouseStatusByteResult from the response.
    ''' </summary>
    Public Function SaleOrderSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteRequest = New EmailReaderService.ws.SaleOrderSearchByWarehouseStatusByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Sent through the contract's Async member on its way to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByWarehouseStatusByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This contract member is named SaleOrderSearchByWarehouseStatusByte1, but its request type is
    ''' SaleOrderSearchByWarehouseStatusWithCodesByte and its response type is
    ''' SaleOrderSearchByWarehouseStatusWithCodesByte1. Callers building requests by hand must match
    ''' these types rather than the method name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByWarehouseStatusByte1(ByVal request As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte) As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByWarehouseStatusByte1
        Return MyBase.Channel.SaleOrderSearchByWarehouseStatusByte1(request)
    End Function
    
    ''' <summary>
    ''' Flat overload taking the four warehouse-status arguments plus strProductBarcode, iSearchType
    ''' and iDisplayRecords. Calling SaleOrderSearchByWarehouseStatusByte with seven arguments would
    ''' not compile, because the seven-argument form exists only under the name ending in 1.
    ''' </summary>
    Public Function SaleOrderSearchByWarehouseStatusByte1(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer) As Byte()
        ' Unlike the plain warehouse-status request, this request is also given a barcode, a
        ' search type and a display count.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte = New EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        inValue.iSearchType = iSearchType
        inValue.iDisplayRecords = iDisplayRecords
        ' The response type ends in 1 while the request type does not; the call goes through the
        ' request-object member above.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByWarehouseStatusByte1(inValue)
        ' The result property is named after the WithCodes response,
        ' SaleOrderSearchByWarehouseStatusWithCodesByteResult, not after this method.
        Return retVal.SaleOrderSearchByWarehouseStatusWithCodesByteResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member, forwarding to the channel's Async method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByWarehouseStatusByte1Async(ByVal request As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByWarehouseStatusByte1Async
        Return MyBase.Channel.SaleOrderSearchByWarehouseStatusByte1Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload with the same seven arguments; the caller reads
    ''' SaleOrderSearchByWarehouseStatusWithCodesByteResult from the awaited response.
    ''' </summary>
    Public Function SaleOrderSearchByWarehouseStatusByte1Async(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte1)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte = New EmailReaderService.ws.SaleOrderSearchByWarehouseStatusWithCodesByte()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        inValue.iSearchType = iSearchType
        inValue.iDisplayRecords = iDisplayRecords
        ' Dispatches through the contract's Async member, keeping one route to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByWarehouseStatusByte1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the pending-despatch manager search, hidden from default listings. It
    ''' implements the contract member and passes the request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingDespathSearchForManagerByte(ByVal request As EmailReaderService.ws.PendingDespathSearchForManagerByteRequest) As EmailReaderService.ws.PendingDespathSearchForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingDespathSearchForManagerByte
        Return MyBase.Channel.PendingDespathSearchForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Blocking flat overload that takes the seven warehouse-status-with-codes arguments in the
    ''' same order, followed by sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID and
    ''' iDealerCategoryID.
    ''' </summary>
    Public Function PendingDespathSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As Byte()
        ' The first seven assignments mirror the WithCodes request; the last five add order-level
        ' filters on reference, customer or dealer name, status, channel and dealer category.
        Dim inValue As EmailReaderService.ws.PendingDespathSearchForManagerByteRequest = New EmailReaderService.ws.PendingDespathSearchForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.strProductBarcode = strProductBarcode
        inValue.iSearchType = iSearchType
        inValue.iDisplayRecords = iDisplayRecords
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealerName = sCustomerDealerName
        inValue.iOrderStatusID = iOrderStatusID
        inValue.iChannelID = iChannelID
        inValue.iDealerCategoryID = iDealerCategoryID
        ' Sends the request through the contract member above and waits for the response.
        Dim retVal As EmailReaderService.ws.PendingDespathSearchForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingDespathSearchForManagerByte(inValue)
        ' Returns only the byte result from the response.
        Return retVal.PendingDespathSearchForManagerByteResult
    End Function
    
End Class
