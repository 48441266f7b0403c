' Client-side calls to the remote wsMainSoap service for sale order searches, customer account
' queries, aged debtor reports, external connection reports and lookup lists, each sent over the
' channel held by the WCF ClientBase. Operations come in two shapes. Some take plain parameters
' and pass them straight to MyBase.Channel. Others use wrapped message objects: an advanced
' overload forwards a request object, and a friendlier overload copies its arguments into a new
' request, calls through the wsMainSoap interface and unwraps the single result field. No member
' validates or transforms input, and no member catches errors, so values reach the service as
' given and channel faults surface to the caller.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Flattened form of the wrapped SaleOrderSearchForManagerImproved1 operation. It copies all
    ''' eleven arguments into a fresh SaleOrderSearchForManagerImprovedWithAddPara, sends it, and
    ''' returns only the DataSet held in the response wrapper. String arguments such as DealerCode
    ''' or sProductCode are copied without any Nothing or empty check, so how Nothing is handled
    ''' depends on message serialization and the service.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImproved1(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer) As System.Data.DataSet
        ' A new request object is created on every call, so concurrent calls never share message
        ' state through it.
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealer = sCustomerDealer
        inValue.iDealerCategoryID = iDealerCategoryID
        ' Casting Me to wsMainSoap sends the call through the interface mapping, so it goes to
        ' whichever member implements the request-object signature of
        ' SaleOrderSearchForManagerImproved1.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImproved1(inValue)
        ' The wrapper is dropped once its result field is read, so callers of this overload see
        ' only the DataSet.
        Return retVal.SaleOrderSearchForManagerImprovedWithAddParaResult
    End Function
    
    ''' <summary>
    ''' Advanced overload that implements the interface's asynchronous member by handing the
    ''' prepared request object unchanged to the channel. The returned Task completes with the whole
    ''' response wrapper, not with the DataSet inside it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImproved1Async(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImproved1Async
        ' MyBase.Channel is the typed channel that ClientBase manages; if the client has been
        ' closed or has faulted, using it throws rather than quietly doing nothing.
        Return MyBase.Channel.SaleOrderSearchForManagerImproved1Async(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the flattened search: it builds the same request object from the same
    ''' eleven arguments and returns the interface call's Task as is. Unlike the synchronous
    ''' overload it does not unwrap, so callers must read
    ''' SaleOrderSearchForManagerImprovedWithAddParaResult from the completed wrapper themselves.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImproved1Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara1)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealer = sCustomerDealer
        inValue.iDealerCategoryID = iDealerCategoryID
        ' The task is returned without being awaited, so errors reported by the service reach the
        ' caller through the task rather than from this method.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImproved1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Advanced synchronous overload for the byte-array variant: it forwards the request object
    ''' untouched to the channel and returns the complete response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImprovedByte1(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara) As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImprovedByte1
        Return MyBase.Channel.SaleOrderSearchForManagerImprovedByte1(request)
    End Function
    
    ''' <summary>
    ''' Builds a SaleOrderSearchForManagerImprovedByteAddPara from ten arguments and returns the raw
    ''' Byte() from the response. This variant has no iDealerCategoryID parameter; the Byte2
    ''' overloads carry that field. The bytes are returned exactly as received, and nothing in this
    ''' class decodes them.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImprovedByte1(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealer = sCustomerDealer
        ' Same interface routing as the DataSet search: the request-object overload forwards to
        ' the channel, and this method then keeps only
        ' SaleOrderSearchForManagerImprovedByteAddParaResult.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImprovedByte1(inValue)
        Return retVal.SaleOrderSearchForManagerImprovedByteAddParaResult
    End Function
    
    ''' <summary>
    ''' Forwards the request object to the channel's async method; the Task yields the wrapper, not
    ''' the byte array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImprovedByte1Async(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImprovedByte1Async
        Return MyBase.Channel.SaleOrderSearchForManagerImprovedByte1Async(request)
    End Function
    
    ''' <summary>
    ''' Async form of the ten-argument byte search. It mirrors the synchronous builder field for
    ''' field, so a field added to the request type must be set in both places to keep the two forms
    ''' sending the same message.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImprovedByte1Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara1)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealer = sCustomerDealer
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImprovedByte1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Advanced overload for the Byte2 operation, whose request type
    ''' SaleOrderSearchForManagerImprovedByteAddPara2 carries the Byte1 fields plus
    ''' iDealerCategoryID; it passes the request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImprovedByte2(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara2) As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara21 Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImprovedByte2
        Return MyBase.Channel.SaleOrderSearchForManagerImprovedByte2(request)
    End Function
    
    ''' <summary>
    ''' Eleven-argument byte search: the same fields as Byte1 plus iDealerCategoryID, copied into a
    ''' new request before the interface call. Integer IDs go through as given, so zero or negative
    ''' values are neither filtered nor mapped here; the service decides what they mean.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImprovedByte2(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara2 = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara2
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealer = sCustomerDealer
        inValue.iDealerCategoryID = iDealerCategoryID
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara21 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImprovedByte2(inValue)
        ' The response type ending in 21 is the wrapper the interface call returns; only its
        ' SaleOrderSearchForManagerImprovedByteAddPara2Result byte array is handed back.
        Return retVal.SaleOrderSearchForManagerImprovedByteAddPara2Result
    End Function
    
    ''' <summary>
    ''' Async advanced Byte2 overload; the Task completes with the
    ''' SaleOrderSearchForManagerImprovedByteAddPara21 wrapper straight from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImprovedByte2Async(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara2) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara21) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImprovedByte2Async
        Return MyBase.Channel.SaleOrderSearchForManagerImprovedByte2Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the eleven-field Byte2 request and returns the interface Task without unwrapping;
    ''' callers read SaleOrderSearchForManagerImprovedByteAddPara2Result once it completes.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImprovedByte2Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara21)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara2 = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteAddPara2
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerDealer = sCustomerDealer
        inValue.iDealerCategoryID = iDealerCategoryID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImprovedByte2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Unwrapped operation: the seven parameters go straight to the channel as separate arguments,
    ''' with no request object in between, and the DataSet comes back directly. The parameters have
    ''' no ByVal, which Visual Basic treats as ByVal by default, so the caller's variables are never
    ''' changed.
    ''' </summary>
    Public Function SingleInvoiceSaleOrderSearch(iSiteID As Integer, ChannelID As Integer, EmployeeID As Integer, DealerCode As String, iWithSaleOrderValue As Integer, sSaleOrderRef As String, sCustomerName As String) As DataSet Implements wsMainSoap.SingleInvoiceSaleOrderSearch
        Return MyBase.Channel.SingleInvoiceSaleOrderSearch(iSiteID, ChannelID, EmployeeID, DealerCode, iWithSaleOrderValue, sSaleOrderRef, sCustomerName)
    End Function
    
    ''' <summary>
    ''' Async form of the same direct call; the Task completes with the DataSet itself, because this
    ''' operation has no response wrapper to unwrap.
    ''' </summary>
    Public Function SingleInvoiceSaleOrderSearchAsync(iSiteID As Integer, ChannelID As Integer, EmployeeID As Integer, DealerCode As String, iWithSaleOrderValue As Integer, sSaleOrderRef As String, sCustomerName As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.SingleInvoiceSaleOrderSearchAsync
        Return MyBase.Channel.SingleInvoiceSaleOrderSearchAsync(iSiteID, ChannelID, EmployeeID, DealerCode, iWithSaleOrderValue, sSaleOrderRef, sCustomerName)
    End Function
    
    ''' <summary>
    ''' Advanced overload for SaleOrderSearchByte, passing the SaleOrderSearchByteRequest as is to
    ''' the channel and returning the full SaleOrderSearchByteResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByte(ByVal request As EmailReaderService.ws.SaleOrderSearchByteRequest) As EmailReaderService.ws.SaleOrderSearchByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByte
        Return MyBase.Channel.SaleOrderSearchByte(request)
    End Function
    
    ''' <summary>
    ''' Date-ranged search that returns raw bytes: it copies the twelve arguments, including
    ''' dtStartDate and dtEndDate, into a SaleOrderSearchByteRequest. Date is a value type, so a
    ''' caller passing Nothing sends Date.MinValue rather than an absent value, and no
    ''' start-before-end check is made here.
    ''' </summary>
    Public Function SaleOrderSearchByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByteRequest = New EmailReaderService.ws.SaleOrderSearchByteRequest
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
        inValue.strDealerCode = strDealerCode
        ' Through the interface, the request-object overload above forwards this call to the
        ' channel; only SaleOrderSearchByteResult is returned.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByte(inValue)
        Return retVal.SaleOrderSearchByteResult
    End Function
    
    ''' <summary>
    ''' Async advanced overload: the request goes to the channel unchanged and the Task yields the
    ''' whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByteAsync
        Return MyBase.Channel.SaleOrderSearchByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async builder for the twelve-argument byte search. It sets the same fields in the same order
    ''' as the synchronous form and returns the Task of SaleOrderSearchByteResponse, leaving the
    ''' unwrapping to the caller.
    ''' </summary>
    Public Function SaleOrderSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByteRequest = New EmailReaderService.ws.SaleOrderSearchByteRequest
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
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Advanced overload for the retail byte search, forwarding SaleOrderSearchByteRetailRequest
    ''' unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByteRetail(ByVal request As EmailReaderService.ws.SaleOrderSearchByteRetailRequest) As EmailReaderService.ws.SaleOrderSearchByteRetailResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByteRetail
        Return MyBase.Channel.SaleOrderSearchByteRetail(request)
    End Function
    
    ''' <summary>
    ''' Retail variant of the byte search: the same twelve criteria as SaleOrderSearchByte plus
    ''' iChannelID, which sits between Mobile and strDealerCode. Several neighbouring parameters
    ''' share a type, so swapping two positional String or Integer arguments still compiles but
    ''' sends the wrong criteria; named arguments avoid that mix-up.
    ''' </summary>
    Public Function SaleOrderSearchByteRetail(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByteRetailRequest = New EmailReaderService.ws.SaleOrderSearchByteRetailRequest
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
        inValue.iChannelID = iChannelID
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface to the request-object overload; the byte array in
        ' SaleOrderSearchByteRetailResult is the only part returned.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchByteRetailResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByteRetail(inValue)
        Return retVal.SaleOrderSearchByteRetailResult
    End Function
    
    ''' <summary>
    ''' Async advanced overload; returns the channel's Task of SaleOrderSearchByteRetailResponse
    ''' directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchByteRetailAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchByteRetailRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByteRetailResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchByteRetailAsync
        Return MyBase.Channel.SaleOrderSearchByteRetailAsync(request)
    End Function
    
    ''' <summary>
    ''' Async builder for the retail byte search. Its fields match the synchronous builder one for
    ''' one, and the caller must unwrap the Task's result.
    ''' </summary>
    Public Function SaleOrderSearchByteRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchByteRetailResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchByteRetailRequest = New EmailReaderService.ws.SaleOrderSearchByteRetailRequest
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
        inValue.iChannelID = iChannelID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchByteRetailAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Advanced overload for the return-order search, sending
    ''' ReturnSaleOrderSearchByteRetailRequest to the channel untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReturnSaleOrderSearchByteRetail(ByVal request As EmailReaderService.ws.ReturnSaleOrderSearchByteRetailRequest) As EmailReaderService.ws.ReturnSaleOrderSearchByteRetailResponse Implements EmailReaderService.ws.wsMainSoap.ReturnSaleOrderSearchByteRetail
        Return MyBase.Channel.ReturnSaleOrderSearchByteRetail(request)
    End Function
    
    ''' <summary>
    ''' Widest builder in this class, with seventeen arguments: the retail criteria plus the Boolean
    ''' switches bOnlyReturnable, bReturnsOnly and bAllTypes, and sProductBarCode. The three flags
    ''' are copied independently, so a combination such as all three True is sent exactly as given;
    ''' how the service resolves it is decided remotely.
    ''' </summary>
    Public Function ReturnSaleOrderSearchByteRetail(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ReturnSaleOrderSearchByteRetailRequest = New EmailReaderService.ws.ReturnSaleOrderSearchByteRetailRequest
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
        inValue.iChannelID = iChannelID
        inValue.bOnlyReturnable = bOnlyReturnable
        inValue.bReturnsOnly = bReturnsOnly
        inValue.bAllTypes = bAllTypes
        inValue.sProductBarCode = sProductBarCode
        inValue.strDealerCode = strDealerCode
        ' Same interface routing as the other builders; the byte array comes from
        ' ReturnSaleOrderSearchByteRetailResult.
        Dim retVal As EmailReaderService.ws.ReturnSaleOrderSearchByteRetailResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ReturnSaleOrderSearchByteRetail(inValue)
        Return retVal.ReturnSaleOrderSearchByteRetailResult
    End Function
    
    ''' <summary>
    ''' Async advanced overload for the return-order search; it returns the channel's Task of the
    ''' full response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReturnSaleOrderSearchByteRetailAsync(ByVal request As EmailReaderService.ws.ReturnSaleOrderSearchByteRetailRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ReturnSaleOrderSearchByteRetailResponse) Implements EmailReaderService.ws.wsMainSoap.ReturnSaleOrderSearchByteRetailAsync
        Return MyBase.Channel.ReturnSaleOrderSearchByteRetailAsync(request)
    End Function
    
    ''' <summary>
    ''' Async builder with the same seventeen fields as the synchronous return-order search. It
    ''' returns the Task without unwrapping, so callers read ReturnSaleOrderSearchByteRetailResult
    ''' themselves.
    ''' </summary>
    Public Function ReturnSaleOrderSearchByteRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ReturnSaleOrderSearchByteRetailResponse)
        Dim inValue As EmailReaderService.ws.ReturnSaleOrderSearchByteRetailRequest = New EmailReaderService.ws.ReturnSaleOrderSearchByteRetailRequest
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
        inValue.iChannelID = iChannelID
        inValue.bOnlyReturnable = bOnlyReturnable
        inValue.bReturnsOnly = bReturnsOnly
        inValue.bAllTypes = bAllTypes
        inValue.sProductBarCode = sProductBarCode
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ReturnSaleOrderSearchByteRetailAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Direct-argument customer search: nine parameters pass straight through to the channel, and
    ''' the DataSet is returned without a wrapper. The wrapped SaleOrderSearchForCustomer1 below is
    ''' a separate operation that takes the same criteria plus bAllTypes.
    ''' </summary>
    Public Function SaleOrderSearchForCustomer(CustomerID As Integer, SiteID As Integer, OrderStatusID As Integer, StartDate As Date, EndDate As Date, ProductCode As String, EmployeeID As Integer, ChannelID As Integer, strDealerCode As String) As DataSet Implements wsMainSoap.SaleOrderSearchForCustomer
        Return MyBase.Channel.SaleOrderSearchForCustomer(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async direct call; the Task's result is already the DataSet.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerAsync(CustomerID As Integer, SiteID As Integer, OrderStatusID As Integer, StartDate As Date, EndDate As Date, ProductCode As String, EmployeeID As Integer, ChannelID As Integer, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.SaleOrderSearchForCustomerAsync
        Return MyBase.Channel.SaleOrderSearchForCustomerAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced overload whose request type is SaleOrderSearchForCustomerRetail and whose response
    ''' is SaleOrderSearchForCustomerRetail1; it forwards to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomer1(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerRetail) As EmailReaderService.ws.SaleOrderSearchForCustomerRetail1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomer1
        Return MyBase.Channel.SaleOrderSearchForCustomer1(request)
    End Function
    
    ''' <summary>
    ''' Builds a SaleOrderSearchForCustomerRetail from ten arguments, which are the nine of
    ''' SaleOrderSearchForCustomer with bAllTypes inserted before strDealerCode, then returns the
    ''' DataSet from the response wrapper.
    ''' </summary>
    Public Function SaleOrderSearchForCustomer1(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerRetail = New EmailReaderService.ws.SaleOrderSearchForCustomerRetail
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.bAllTypes = bAllTypes
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface to the request-object overload;
        ' SaleOrderSearchForCustomerRetailResult is the only value kept.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForCustomerRetail1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomer1(inValue)
        Return retVal.SaleOrderSearchForCustomerRetailResult
    End Function
    
    ''' <summary>
    ''' Async advanced overload for the wrapped customer search; it returns the channel Task as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomer1Async(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerRetail) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerRetail1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomer1Async
        Return MyBase.Channel.SaleOrderSearchForCustomer1Async(request)
    End Function
    
    ''' <summary>
    ''' Async builder that mirrors the synchronous one field for field; the caller unwraps
    ''' SaleOrderSearchForCustomerRetailResult from the completed Task.
    ''' </summary>
    Public Function SaleOrderSearchForCustomer1Async(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerRetail1)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerRetail = New EmailReaderService.ws.SaleOrderSearchForCustomerRetail
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.bAllTypes = bAllTypes
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomer1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Direct-argument channel search whose fifteen parameters are forwarded to the channel in
    ''' declaration order. The parameter named CustomerOrderReferenece keeps that spelling, and
    ''' renaming it would break any caller that passes it by name.
    ''' </summary>
    Public Function SaleOrderSearchForChannel(sSaleOrderRef As String, sInvoiceRef As String, iSiteID As Integer, iOrderStatusID As Integer, dtStartDate As Date, dtEndDate As Date, sProductCode As String, sPostCode As String, sCustomerName As String, iEmployeeID As Integer, Mobile As String, ChannelID As Integer, CustomerCode As String, CustomerOrderReferenece As String, strDealerCode As String) As DataSet Implements wsMainSoap.SaleOrderSearchForChannel
        Return MyBase.Channel.SaleOrderSearchForChannel(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the channel search; the Task completes with the DataSet directly.
    ''' </summary>
    Public Function SaleOrderSearchForChannelAsync(sSaleOrderRef As String, sInvoiceRef As String, iSiteID As Integer, iOrderStatusID As Integer, dtStartDate As Date, dtEndDate As Date, sProductCode As String, sPostCode As String, sCustomerName As String, iEmployeeID As Integer, Mobile As String, ChannelID As Integer, CustomerCode As String, CustomerOrderReferenece As String, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.SaleOrderSearchForChannelAsync
        Return MyBase.Channel.SaleOrderSearchForChannelAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards CustomerID, the FromDate to ToDate range and three independent Boolean switches
    ''' straight to the channel. Nothing here checks that FromDate precedes ToDate or that the
    ''' switches are consistent with one another.
    ''' </summary>
    Public Function CustomerAccountDetailSelect(CustomerID As Integer, FromDate As Date, ToDate As Date, bOnlyUnallocated As Boolean, bOnlyPurchaseLedger As Boolean, bOnlySalesLedger As Boolean, strDealerCode As String) As DataSet Implements wsMainSoap.CustomerAccountDetailSelect
        Return MyBase.Channel.CustomerAccountDetailSelect(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the same forwarding; it returns a Task of DataSet.
    ''' </summary>
    Public Function CustomerAccountDetailSelectAsync(CustomerID As Integer, FromDate As Date, ToDate As Date, bOnlyUnallocated As Boolean, bOnlyPurchaseLedger As Boolean, bOnlySalesLedger As Boolean, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.CustomerAccountDetailSelectAsync
        Return MyBase.Channel.CustomerAccountDetailSelectAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as CustomerAccountDetailSelect plus bUseCustomersCurrency, placed before
    ''' strDealerCode. The spelling Foerign appears both in this method's name and in the interface
    ''' member named by its Implements clause, so the two would have to change together.
    ''' </summary>
    Public Function CustomerAccountDetailSelectForFoerignCustomers(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal bUseCustomersCurrency As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerAccountDetailSelectForFoerignCustomers
        Return MyBase.Channel.CustomerAccountDetailSelectForFoerignCustomers(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, bUseCustomersCurrency, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form that returns the channel Task directly.
    ''' </summary>
    Public Function CustomerAccountDetailSelectForFoerignCustomersAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal bUseCustomersCurrency As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerAccountDetailSelectForFoerignCustomersAsync
        Return MyBase.Channel.CustomerAccountDetailSelectForFoerignCustomersAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, bUseCustomersCurrency, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards eight criteria to the channel. ReportOptionID and GroupByOptionID are Short, so
    ''' under Option Strict On a caller holding Integer values must convert them explicitly, because
    ''' an implicit narrowing will not compile.
    ''' </summary>
    Public Function AgedDebtorReportSelect(CustomerID As Integer, AgeExceedingDays As Integer, ExceedingDebt As Decimal, ReportOptionID As Short, GroupByOptionID As Short, ChannelID As Integer, bExcludeOutstandingSales As Boolean, strDealerCode As String) As DataSet Implements wsMainSoap.AgedDebtorReportSelect
        Return MyBase.Channel.AgedDebtorReportSelect(CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same eight arguments in the same order.
    ''' </summary>
    Public Function AgedDebtorReportSelectAsync(CustomerID As Integer, AgeExceedingDays As Integer, ExceedingDebt As Decimal, ReportOptionID As Short, GroupByOptionID As Short, ChannelID As Integer, bExcludeOutstandingSales As Boolean, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.AgedDebtorReportSelectAsync
        Return MyBase.Channel.AgedDebtorReportSelectAsync(CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes CustomerIDs as a single String rather than a collection; this class passes it through
    ''' without splitting or checking it.
    ''' </summary>
    Public Function AgedDebtorReportPrint(CustomerIDs As String, strDealerCode As String) As DataSet Implements wsMainSoap.AgedDebtorReportPrint
        Return MyBase.Channel.AgedDebtorReportPrint(CustomerIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; the Task yields the DataSet.
    ''' </summary>
    Public Function AgedDebtorReportPrintAsync(CustomerIDs As String, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.AgedDebtorReportPrintAsync
        Return MyBase.Channel.AgedDebtorReportPrintAsync(CustomerIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards CustomerID, the Decimal CreditAmount and FromDate straight to the channel and
    ''' returns the DataSet unchanged.
    ''' </summary>
    Public Function AgedDebtorGridSelect(CustomerID As Integer, CreditAmount As Decimal, FromDate As Date, strDealerCode As String) As DataSet Implements wsMainSoap.AgedDebtorGridSelect
        Return MyBase.Channel.AgedDebtorGridSelect(CustomerID, CreditAmount, FromDate, strDealerCode)
    End Function
    
    Public Function AgedDebtorGridSelectAsync(CustomerID As Integer, CreditAmount As Decimal, FromDate As Date, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.AgedDebtorGridSelectAsync
        Return MyBase.Channel.AgedDebtorGridSelectAsync(CustomerID, CreditAmount, FromDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Direct call keyed by CustomerID and dealer code; the channel's DataSet is returned as is.
    ''' </summary>
    Public Function CustomerExternalConnectionList(CustomerID As Integer, strDealerCode As String) As DataSet Implements wsMainSoap.CustomerExternalConnectionList
        Return MyBase.Channel.CustomerExternalConnectionList(CustomerID, strDealerCode)
    End Function
    
    Public Function CustomerExternalConnectionListAsync(CustomerID As Integer, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.CustomerExternalConnectionListAsync
        Return MyBase.Channel.CustomerExternalConnectionListAsync(CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Report query with two date ranges and a Decimal fee range, each given as separate bounds.
    ''' All eleven values go to the channel positionally, and no bound is checked against its
    ''' partner, so a FeeFrom greater than FeeTo is sent as given.
    ''' </summary>
    Public Function CustomerExternalConnectionsReport(NetworkID As Integer, RenewalFromDate As Date, RenewalTodate As Date, CallBackDateFrom As Date, CallBackDateTo As Date, FeeFrom As Decimal, FeeTo As Decimal, BandID As Integer, StatusID As Integer, iDealerManager As Integer, strDealerCode As String) As DataSet Implements wsMainSoap.CustomerExternalConnectionsReport
        Return MyBase.Channel.CustomerExternalConnectionsReport(NetworkID, RenewalFromDate, RenewalTodate, CallBackDateFrom, CallBackDateTo, FeeFrom, FeeTo, BandID, StatusID, iDealerManager, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the same eleven-argument report call.
    ''' </summary>
    Public Function CustomerExternalConnectionsReportAsync(NetworkID As Integer, RenewalFromDate As Date, RenewalTodate As Date, CallBackDateFrom As Date, CallBackDateTo As Date, FeeFrom As Decimal, FeeTo As Decimal, BandID As Integer, StatusID As Integer, iDealerManager As Integer, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.CustomerExternalConnectionsReportAsync
        Return MyBase.Channel.CustomerExternalConnectionsReportAsync(NetworkID, RenewalFromDate, RenewalTodate, CallBackDateFrom, CallBackDateTo, FeeFrom, FeeTo, BandID, StatusID, iDealerManager, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by BandID; the value goes straight to the channel, so the meaning of a zero or
    ''' negative ID lies with the service.
    ''' </summary>
    Public Function BandList(BandID As Integer, strDealerCode As String) As DataSet Implements wsMainSoap.BandList
        Return MyBase.Channel.BandList(BandID, strDealerCode)
    End Function
    
    Public Function BandListAsync(BandID As Integer, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.BandListAsync
        Return MyBase.Channel.BandListAsync(BandID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as BandList, keyed by StatusID instead.
    ''' </summary>
    Public Function StatusList(StatusID As Integer, strDealerCode As String) As DataSet Implements wsMainSoap.StatusList
        Return MyBase.Channel.StatusList(StatusID, strDealerCode)
    End Function
    
    Public Function StatusListAsync(StatusID As Integer, strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.StatusListAsync
        Return MyBase.Channel.StatusListAsync(StatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the channel's DataSet unchanged.
    ''' </summary>
    Public Function CustomerAllLookupDataDataLoad(strDealerCode As String) As DataSet Implements wsMainSoap.CustomerAllLookupDataDataLoad
        Return MyBase.Channel.CustomerAllLookupDataDataLoad(strDealerCode)
    End Function
    
    Public Function CustomerAllLookupDataDataLoadAsync(strDealerCode As String) As System.Threading.Tasks.Task(Of DataSet) Implements wsMainSoap.CustomerAllLookupDataDataLoadAsync
        Return MyBase.Channel.CustomerAllLookupDataDataLoadAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced overload for LeadAllDataLoad: the LeadAllDataLoadRequest goes to the channel
    ''' unchanged, and the full LeadAllDataLoadResponse comes back, so callers must read the result
    ''' field from the wrapper themselves.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadAllDataLoad(ByVal request As EmailReaderService.ws.LeadAllDataLoadRequest) As EmailReaderService.ws.LeadAllDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.LeadAllDataLoad
        Return MyBase.Channel.LeadAllDataLoad(request)
    End Function
    
End Class
