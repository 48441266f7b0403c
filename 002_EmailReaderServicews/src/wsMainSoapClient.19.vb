' Forwards typed calls on sales returns, product lists, reason lists, sale notes and gross-profit
' reports to a SOAP web service through the WCF channel that ClientBase manages. Most methods pass
' their arguments unchanged to the same-named operation on MyBase.Channel and return its DataSet,
' Boolean or Object result. Several operations use wrapped request and response messages instead.
' For those, a flat-parameter overload copies each argument into a new request object, then calls
' the request-typed overload through the wsMainSoap interface. That overload sends the message
' over the channel. Each operation comes as a blocking method paired with an Async method that
' returns a Task from the channel.
Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Returns the channel's Task directly without awaiting it, so a transport failure or SOAP
    ''' fault surfaces only when the caller awaits or reads the Task's result.
    ''' </summary>
    Public Function SaleReturnProductListAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnProductListAsync
        Return MyBase.Channel.SaleReturnProductListAsync(iCountryID, iSiteID, iProductID, bActiveOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Blocking call; the thread waits for the SOAP round trip, and any communication error or
    ''' fault is thrown from this call as an exception raised by the channel.
    ''' </summary>
    Public Function ListProductForSaleFulfilment(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal supplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProductForSaleFulfilment
        Return MyBase.Channel.ListProductForSaleFulfilment(iCountryID, iSiteID, iProductID, bActiveOnly, supplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same six arguments as the blocking version, in the same order; supplierID sits between
    ''' bActiveOnly and strDealerCode, and the order must match the interface declaration.
    ''' </summary>
    Public Function ListProductForSaleFulfilmentAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal supplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProductForSaleFulfilmentAsync
        Return MyBase.Channel.ListProductForSaleFulfilmentAsync(iCountryID, iSiteID, iProductID, bActiveOnly, supplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards thirteen search filters positionally. Several are Strings next to each other
    ''' (sProductCode, sPostCode, sCustomerName), so swapping two of them still compiles but sends
    ''' the values in the wrong fields.
    ''' </summary>
    Public Function SaleReturnSearch(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearch
        ' The Date parameters are value types and cannot be Nothing; a caller passing Nothing gets
        ' Date's default value (midnight, 1 January of year 1), which is what the service then
        ' receives.
        Return MyBase.Channel.SaleReturnSearch(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, _
                sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, _
                strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of SaleReturnSearch with an identical parameter list, forwarded without
    ''' any local processing.
    ''' </summary>
    Public Function SaleReturnSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchAsync
        Return MyBase.Channel.SaleReturnSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, _
                sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, _
                strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same leading twelve filters as SaleReturnSearch, then adds bShowAll,
    ''' bSalesearchCall, bRetailReturn, iChannelID and bStartWith before strDealerCode. The names
    ''' differ only by the "s" in "Returns", so pick the one whose parameter list matches.
    ''' </summary>
    Public Function SaleReturnsSearch(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnsSearch
        Return MyBase.Channel.SaleReturnsSearch(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, _
                sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, _
                bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of SaleReturnsSearch; the eighteen arguments are forwarded in
    ''' declaration order, and three adjacent Booleans make positional mix-ups easy to miss.
    ''' </summary>
    Public Function SaleReturnsSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnsSearchAsync
        Return MyBase.Channel.SaleReturnsSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, _
                sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, _
                bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, _
                strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract overload that implements the interface member and sends the wrapped request
    ''' as is; marked Advanced so editors may hide it from completion lists and steer callers to the
    ''' flat overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IncompleteReturnOrderSearchforManager(ByVal request As EmailReaderService.ws.IncompleteReturnOrderSearchforManagerRequest) As EmailReaderService.ws.IncompleteReturnOrderSearchforManagerResponse Implements EmailReaderService.ws.wsMainSoap.IncompleteReturnOrderSearchforManager
        Return MyBase.Channel.IncompleteReturnOrderSearchforManager(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that is not part of the interface. It builds the request message from its
    ''' eight arguments, sends it through the interface, and unwraps the Byte array result from the
    ''' response.
    ''' </summary>
    Public Function IncompleteReturnOrderSearchforManager(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As Byte()
        ' A fresh request object is built on every call, so no request state is shared between
        ' calls or threads.
        Dim inValue As EmailReaderService.ws.IncompleteReturnOrderSearchforManagerRequest = New EmailReaderService.ws.IncompleteReturnOrderSearchforManagerRequest()
        ' Each argument is copied to the request field with the same name. Any field left
        ' unassigned would go out with its default value, so when a new field is added to the
        ' request type it must also be set here.
        inValue.iSiteID = iSiteID
        inValue.iChannelID = iChannelID
        inValue.RestrictedEmployeeID = RestrictedEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerName = sCustomerName
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap routes the call to the interface implementation above, the
        ' request-typed overload, which forwards to MyBase.Channel; this keeps one path onto the
        ' wire for both overloads.
        Dim retVal As EmailReaderService.ws.IncompleteReturnOrderSearchforManagerResponse = CType(Me, EmailReaderService.ws.wsMainSoap).IncompleteReturnOrderSearchforManager(inValue)
        ' Only the result field of the response is returned; any other content of the response
        ' message is discarded.
        Return retVal.IncompleteReturnOrderSearchforManagerResult
    End Function
    
    ''' <summary>
    ''' Request-typed async overload implementing the interface; returns the channel's Task of the
    ''' whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function IncompleteReturnOrderSearchforManagerAsync(ByVal request As EmailReaderService.ws.IncompleteReturnOrderSearchforManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.IncompleteReturnOrderSearchforManagerResponse) Implements EmailReaderService.ws.wsMainSoap.IncompleteReturnOrderSearchforManagerAsync
        Return MyBase.Channel.IncompleteReturnOrderSearchforManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike its blocking sibling, this flat overload returns a Task of the response message, not
    ''' of the Byte array, so callers must read IncompleteReturnOrderSearchforManagerResult from the
    ''' awaited response themselves.
    ''' </summary>
    Public Function IncompleteReturnOrderSearchforManagerAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.IncompleteReturnOrderSearchforManagerResponse)
        ' The request object is filled synchronously before the Task starts, so later changes to
        ' caller variables cannot affect what is sent.
        Dim inValue As EmailReaderService.ws.IncompleteReturnOrderSearchforManagerRequest = New EmailReaderService.ws.IncompleteReturnOrderSearchforManagerRequest()
        inValue.iSiteID = iSiteID
        inValue.iChannelID = iChannelID
        inValue.RestrictedEmployeeID = RestrictedEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sCustomerName = sCustomerName
        inValue.dtStartDate = dtStartDate
        inValue.dtEndDate = dtEndDate
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the request-typed async overload, which hands the
        ' message to the channel; the Task is returned without awaiting.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).IncompleteReturnOrderSearchforManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Interface implementation for the wrapped SaleReturnSearchByte operation; it takes and
    ''' returns the message objects and forwards them to the channel without change.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleReturnSearchByte(ByVal request As EmailReaderService.ws.SaleReturnSearchByteRequest) As EmailReaderService.ws.SaleReturnSearchByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByte
        Return MyBase.Channel.SaleReturnSearchByte(request)
    End Function
    
    ''' <summary>
    ''' Byte-array counterpart of SaleReturnSearch with the same thirteen parameters, implemented
    ''' through a wrapped request and response instead of direct parameter forwarding.
    ''' </summary>
    Public Function SaleReturnSearchByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        ' The thirteen assignments below map parameters to request fields by name, so the argument
        ' order here does not need to match the wire order, unlike the directly forwarded methods.
        Dim inValue As EmailReaderService.ws.SaleReturnSearchByteRequest = New EmailReaderService.ws.SaleReturnSearchByteRequest()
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
        inValue.RestrictedEmployeeID = RestrictedEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface cast so the request-typed overload above performs the actual
        ' channel call.
        Dim retVal As EmailReaderService.ws.SaleReturnSearchByteResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleReturnSearchByte(inValue)
        ' Unwraps SaleReturnSearchByteResult from the response and returns it to the caller.
        Return retVal.SaleReturnSearchByteResult
    End Function
    
    ''' <summary>
    ''' Async interface member for the wrapped operation; passes the request through and returns the
    ''' channel's Task of the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleReturnSearchByteAsync(ByVal request As EmailReaderService.ws.SaleReturnSearchByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleReturnSearchByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByteAsync
        Return MyBase.Channel.SaleReturnSearchByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of SaleReturnSearchByteResponse, not of Byte(); the caller reads
    ''' SaleReturnSearchByteResult after awaiting.
    ''' </summary>
    Public Function SaleReturnSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleReturnSearchByteResponse)
        Dim inValue As EmailReaderService.ws.SaleReturnSearchByteRequest = New EmailReaderService.ws.SaleReturnSearchByteRequest()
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
        inValue.RestrictedEmployeeID = RestrictedEmployeeID
        inValue.strDealerCode = strDealerCode
        ' The interface cast selects the request-typed async overload, the one wired to the
        ' channel.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleReturnSearchByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Interface implementation for the wrapped SaleReturnsSearchByte operation; the request
    ''' carries all eighteen filters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleReturnsSearchByte(ByVal request As EmailReaderService.ws.SaleReturnsSearchByteRequest) As EmailReaderService.ws.SaleReturnsSearchByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleReturnsSearchByte
        Return MyBase.Channel.SaleReturnsSearchByte(request)
    End Function
    
    ''' <summary>
    ''' Byte-array counterpart of SaleReturnsSearch. It takes the same eighteen parameters, packs
    ''' them into one request message, and returns the unwrapped result.
    ''' </summary>
    Public Function SaleReturnsSearchByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleReturnsSearchByteRequest = New EmailReaderService.ws.SaleReturnsSearchByteRequest()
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
        inValue.RestrictedEmployeeID = RestrictedEmployeeID
        ' The five extra filters that set SaleReturnsSearch apart from SaleReturnSearch are copied
        ' here; leaving any of them out would send that field's default value.
        inValue.bShowAll = bShowAll
        inValue.bSalesearchCall = bSalesearchCall
        inValue.bRetailReturn = bRetailReturn
        inValue.iChannelID = iChannelID
        inValue.bStartWith = bStartWith
        inValue.strDealerCode = strDealerCode
        ' The call is made through the interface so that the message-contract overload above talks
        ' to the channel.
        Dim retVal As EmailReaderService.ws.SaleReturnsSearchByteResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleReturnsSearchByte(inValue)
        ' Only SaleReturnsSearchByteResult is passed back.
        Return retVal.SaleReturnsSearchByteResult
    End Function
    
    ''' <summary>
    ''' Async interface member; forwards the prepared request to the channel and returns the
    ''' response Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleReturnsSearchByteAsync(ByVal request As EmailReaderService.ws.SaleReturnsSearchByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleReturnsSearchByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleReturnsSearchByteAsync
        Return MyBase.Channel.SaleReturnsSearchByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload; fills the request as the blocking version does, but the Task it returns
    ''' yields the full response message.
    ''' </summary>
    Public Function SaleReturnsSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleReturnsSearchByteResponse)
        Dim inValue As EmailReaderService.ws.SaleReturnsSearchByteRequest = New EmailReaderService.ws.SaleReturnsSearchByteRequest()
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
        inValue.RestrictedEmployeeID = RestrictedEmployeeID
        inValue.bShowAll = bShowAll
        inValue.bSalesearchCall = bSalesearchCall
        inValue.bRetailReturn = bRetailReturn
        inValue.iChannelID = iChannelID
        inValue.bStartWith = bStartWith
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface so the request-typed async overload sends the message.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleReturnsSearchByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Single-argument pass-through; the dealer code is the only input sent with this request.
    ''' </summary>
    Public Function SaleExchangeTrackableItemList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleExchangeTrackableItemList
        Return MyBase.Channel.SaleExchangeTrackableItemList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of SaleExchangeTrackableItemList; forwards the dealer code and returns
    ''' the channel's Task.
    ''' </summary>
    Public Function SaleExchangeTrackableItemListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleExchangeTrackableItemListAsync
        Return MyBase.Channel.SaleExchangeTrackableItemListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the sale order detail ID and dealer code. The returned DataSet is whatever the
    ''' service produced; no rows or columns are checked here.
    ''' </summary>
    Public Function SaleReturnSaleReturnNonTrackableCheck(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnSaleReturnNonTrackableCheck
        Return MyBase.Channel.SaleReturnSaleReturnNonTrackableCheck(iSaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of SaleReturnSaleReturnNonTrackableCheck with the same two arguments.
    ''' </summary>
    Public Function SaleReturnSaleReturnNonTrackableCheckAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnSaleReturnNonTrackableCheckAsync
        Return MyBase.Channel.SaleReturnSaleReturnNonTrackableCheckAsync(iSaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards eleven report filters in order. ReturnsOnly is an Integer while bConReturn beside
    ''' it is a Boolean, so the two are not interchangeable even though both look like flags.
    ''' </summary>
    Public Function SaleAnalysisReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal intChannel As Integer, ByVal intSite As Integer, ByVal intEmployee As Integer, ByVal intDepartment As Integer, ByVal intCategory As Integer, ByVal bConReturn As Boolean, ByVal ReturnsOnly As Integer, ByVal miLogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleAnalysisReport
        Return MyBase.Channel.SaleAnalysisReport(DateFrom, DateTo, intChannel, intSite, intEmployee, intDepartment, _
                intCategory, bConReturn, ReturnsOnly, miLogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of SaleAnalysisReport; the eleven arguments go through unchanged and in
    ''' the same order.
    ''' </summary>
    Public Function SaleAnalysisReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal intChannel As Integer, ByVal intSite As Integer, ByVal intEmployee As Integer, ByVal intDepartment As Integer, ByVal intCategory As Integer, ByVal bConReturn As Boolean, ByVal ReturnsOnly As Integer, ByVal miLogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleAnalysisReportAsync
        Return MyBase.Channel.SaleAnalysisReportAsync(DateFrom, DateTo, intChannel, intSite, intEmployee, intDepartment, _
                intCategory, bConReturn, ReturnsOnly, miLogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The result is typed Object, so callers must cast whatever the service returns. The dealer
    ''' code comes before WarrantyNotes in this signature, not last, and the order must be kept when
    ''' forwarding.
    ''' </summary>
    Public Function UpdateSaleNote(ByVal SaleOrderID As Integer, ByVal Note As String, ByVal InternalNote As String, ByVal DeliveryInstruction As String, ByVal OrderValidationNote As String, ByVal strDealerCode As String, ByVal WarrantyNotes As String) As Object Implements EmailReaderService.ws.wsMainSoap.UpdateSaleNote
        Return MyBase.Channel.UpdateSaleNote(SaleOrderID, Note, InternalNote, DeliveryInstruction, OrderValidationNote, strDealerCode, WarrantyNotes)
    End Function
    
    ''' <summary>
    ''' Async form of UpdateSaleNote. Six of its seven arguments are Strings, so a positional swap
    ''' compiles silently and writes text to the wrong note field.
    ''' </summary>
    Public Function UpdateSaleNoteAsync(ByVal SaleOrderID As Integer, ByVal Note As String, ByVal InternalNote As String, ByVal DeliveryInstruction As String, ByVal OrderValidationNote As String, ByVal strDealerCode As String, ByVal WarrantyNotes As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.UpdateSaleNoteAsync
        Return MyBase.Channel.UpdateSaleNoteAsync(SaleOrderID, Note, InternalNote, DeliveryInstruction, OrderValidationNote, strDealerCode, WarrantyNotes)
    End Function
    
    ''' <summary>
    ''' Forwards the reason ID and dealer code and returns the service's DataSet unchanged.
    ''' </summary>
    Public Function ReturnReasonList(ByVal iReturnReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReturnReasonList
        Return MyBase.Channel.ReturnReasonList(iReturnReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ReturnReasonList.
    ''' </summary>
    Public Function ReturnReasonListAsync(ByVal iReturnReasonID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReturnReasonListAsync
        Return MyBase.Channel.ReturnReasonListAsync(iReturnReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the caller's DataSet to the service and returns the Boolean it replies with. The
    ''' DataSet is serialized into the SOAP message, so changes made to it on the service side are
    ''' not reflected in the caller's object.
    ''' </summary>
    Public Function ReturnReasonSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ReturnReasonSave
        Return MyBase.Channel.ReturnReasonSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ReturnReasonSave; the Boolean is available only once the Task completes.
    ''' </summary>
    Public Function ReturnReasonSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ReturnReasonSaveAsync
        Return MyBase.Channel.ReturnReasonSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as ReturnReasonList, for clawback reasons: an ID plus dealer code in, DataSet
    ''' out.
    ''' </summary>
    Public Function ClawbackReasonList(ByVal iClawbackReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ClawbackReasonList
        Return MyBase.Channel.ClawbackReasonList(iClawbackReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ClawbackReasonList.
    ''' </summary>
    Public Function ClawbackReasonListAsync(ByVal iClawbackReasonID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ClawbackReasonListAsync
        Return MyBase.Channel.ClawbackReasonListAsync(iClawbackReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet of changes and returns the Boolean result the service reports.
    ''' </summary>
    Public Function ClawbackReasonSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ClawbackReasonSave
        Return MyBase.Channel.ClawbackReasonSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ClawbackReasonSave.
    ''' </summary>
    Public Function ClawbackReasonSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ClawbackReasonSaveAsync
        Return MyBase.Channel.ClawbackReasonSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code parameter here is named DealerCode, not strDealerCode, and sits before
    ''' allownonStaffCommission; it is forwarded in that position.
    ''' </summary>
    Public Function SalePipeLineSearch(ByVal ChannelID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal WithDetail As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SalePipeLineSearch
        Return MyBase.Channel.SalePipeLineSearch(ChannelID, UseDealerPriceasCost, WithDetail, DealerCode, allownonStaffCommission)
    End Function
    
    ''' <summary>
    ''' Task-returning form of SalePipeLineSearch with identical parameters.
    ''' </summary>
    Public Function SalePipeLineSearchAsync(ByVal ChannelID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal WithDetail As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SalePipeLineSearchAsync
        Return MyBase.Channel.SalePipeLineSearchAsync(ChannelID, UseDealerPriceasCost, WithDetail, DealerCode, allownonStaffCommission)
    End Function
    
    ''' <summary>
    ''' Adds DetailType and EmployeeID to the pipeline search inputs; all six are forwarded in
    ''' declaration order.
    ''' </summary>
    Public Function SalePipeLineDetail(ByVal DetailType As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SalePipeLineDetail
        Return MyBase.Channel.SalePipeLineDetail(DetailType, ChannelID, EmployeeID, UseDealerPriceasCost, DealerCode, allownonStaffCommission)
    End Function
    
    ''' <summary>
    ''' Async form of SalePipeLineDetail.
    ''' </summary>
    Public Function SalePipeLineDetailAsync(ByVal DetailType As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SalePipeLineDetailAsync
        Return MyBase.Channel.SalePipeLineDetailAsync(DetailType, ChannelID, EmployeeID, UseDealerPriceasCost, DealerCode, allownonStaffCommission)
    End Function
    
    ''' <summary>
    ''' Forwards a date range and four integer filters; FromDate and ToDate are both Date, so
    ''' passing them reversed still compiles.
    ''' </summary>
    Public Function TariffHandsetReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteID As Integer, ByVal RegionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TariffHandsetReport
        Return MyBase.Channel.TariffHandsetReport(FromDate, ToDate, SiteID, RegionID, HandsetID, TariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of TariffHandsetReport.
    ''' </summary>
    Public Function TariffHandsetReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteID As Integer, ByVal RegionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TariffHandsetReportAsync
        Return MyBase.Channel.TariffHandsetReportAsync(FromDate, ToDate, SiteID, RegionID, HandsetID, TariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns only the Boolean the service reports; no DataSet comes back from this operation.
    ''' </summary>
    Public Function GPCalculate(ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal dtSaleDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.GPCalculate
        Return MyBase.Channel.GPCalculate(intChannelID, intSiteID, intEmployeeID, dtSaleDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPCalculate; the Boolean arrives through the Task.
    ''' </summary>
    Public Function GPCalculateAsync(ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal dtSaleDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.GPCalculateAsync
        Return MyBase.Channel.GPCalculateAsync(intChannelID, intSiteID, intEmployeeID, dtSaleDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Company-level key indicators for one date and channel; LoggingEmpID is forwarded alongside
    ''' the filters.
    ''' </summary>
    Public Function GPKeyIndicatorsForCompanyList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForCompanyList
        Return MyBase.Channel.GPKeyIndicatorsForCompanyList(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of GPKeyIndicatorsForCompanyList.
    ''' </summary>
    Public Function GPKeyIndicatorsForCompanyListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForCompanyListAsync
        Return MyBase.Channel.GPKeyIndicatorsForCompanyListAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds intSiteID to the company-level inputs; the parameter order otherwise matches the
    ''' company variant.
    ''' </summary>
    Public Function GPKeyIndicatorsForSiteList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForSiteList
        Return MyBase.Channel.GPKeyIndicatorsForSiteList(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPKeyIndicatorsForSiteList.
    ''' </summary>
    Public Function GPKeyIndicatorsForSiteListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForSiteListAsync
        Return MyBase.Channel.GPKeyIndicatorsForSiteListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same parameter list as the site variant, sent to a different service operation.
    ''' </summary>
    Public Function GPKeyIndicatorsForAccountManagementList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForAccountManagementList
        Return MyBase.Channel.GPKeyIndicatorsForAccountManagementList(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of GPKeyIndicatorsForAccountManagementList.
    ''' </summary>
    Public Function GPKeyIndicatorsForAccountManagementListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForAccountManagementListAsync
        Return MyBase.Channel.GPKeyIndicatorsForAccountManagementListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes both intEmployeeID and LoggingEmpID; they are adjacent Integers, so their order must
    ''' be kept exactly.
    ''' </summary>
    Public Function GPKeyIndicatorsForEmployeeList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForEmployeeList
        Return MyBase.Channel.GPKeyIndicatorsForEmployeeList(dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, _
                strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPKeyIndicatorsForEmployeeList.
    ''' </summary>
    Public Function GPKeyIndicatorsForEmployeeListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsForEmployeeListAsync
        Return MyBase.Channel.GPKeyIndicatorsForEmployeeListAsync(dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, _
                strDealerCode)
    End Function
    
    ''' <summary>
    ''' Shares its four-parameter shape with the other two "Best" methods below; only the target
    ''' operation differs.
    ''' </summary>
    Public Function GPKeyIndicatorsBestSites(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBestSites
        Return MyBase.Channel.GPKeyIndicatorsBestSites(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of GPKeyIndicatorsBestSites.
    ''' </summary>
    Public Function GPKeyIndicatorsBestSitesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBestSitesAsync
        Return MyBase.Channel.GPKeyIndicatorsBestSitesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same inputs as GPKeyIndicatorsBestSites, forwarded to the account-management operation.
    ''' </summary>
    Public Function GPKeyIndicatorsBestAccountManagement(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBestAccountManagement
        Return MyBase.Channel.GPKeyIndicatorsBestAccountManagement(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPKeyIndicatorsBestAccountManagement.
    ''' </summary>
    Public Function GPKeyIndicatorsBestAccountManagementAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBestAccountManagementAsync
        Return MyBase.Channel.GPKeyIndicatorsBestAccountManagementAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same inputs as the other "Best" methods, forwarded to the employees operation.
    ''' </summary>
    Public Function GPKeyIndicatorsBestEmployees(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBestEmployees
        Return MyBase.Channel.GPKeyIndicatorsBestEmployees(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of GPKeyIndicatorsBestEmployees.
    ''' </summary>
    Public Function GPKeyIndicatorsBestEmployeesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBestEmployeesAsync
        Return MyBase.Channel.GPKeyIndicatorsBestEmployeesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' blForMonth is passed straight through as the third argument; this client does not interpret
    ''' it.
    ''' </summary>
    Public Function GPKeyIndicatorsBreakdown(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBreakdown
        Return MyBase.Channel.GPKeyIndicatorsBreakdown(dtDateFor, intChannelID, blForMonth, intSiteID, intEmployeeID, intloggingEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPKeyIndicatorsBreakdown with identical arguments.
    ''' </summary>
    Public Function GPKeyIndicatorsBreakdownAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBreakdownAsync
        Return MyBase.Channel.GPKeyIndicatorsBreakdownAsync(dtDateFor, intChannelID, blForMonth, intSiteID, intEmployeeID, intloggingEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Like GPKeyIndicatorsBreakdown but without intEmployeeID, so the logging employee ID moves up
    ''' to the fifth position.
    ''' </summary>
    Public Function GPKeyIndicatorsBreakdown_Employee(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBreakdown_Employee
        Return MyBase.Channel.GPKeyIndicatorsBreakdown_Employee(dtDateFor, intChannelID, blForMonth, intSiteID, intloggingEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of GPKeyIndicatorsBreakdown_Employee.
    ''' </summary>
    Public Function GPKeyIndicatorsBreakdown_EmployeeAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPKeyIndicatorsBreakdown_EmployeeAsync
        Return MyBase.Channel.GPKeyIndicatorsBreakdown_EmployeeAsync(dtDateFor, intChannelID, blForMonth, intSiteID, intloggingEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three adjacent Boolean flags (blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost) are
    ''' forwarded positionally; swapping them compiles without error.
    ''' </summary>
    Public Function GPTotals_Sites(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPTotals_Sites
        Return MyBase.Channel.GPTotals_Sites(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, blIncludeGPWorkings, _
                blIncludeTarget, blUseSpPriceAsCost, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPTotals_Sites.
    ''' </summary>
    Public Function GPTotals_SitesAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPTotals_SitesAsync
        Return MyBase.Channel.GPTotals_SitesAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, blIncludeGPWorkings, _
                blIncludeTarget, blUseSpPriceAsCost, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Extends the GPTotals_Sites inputs with intEmployeeGroupID and intEmployeeID, inserted before
    ''' the three Boolean flags.
    ''' </summary>
    Public Function GPTotals_Employees(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPTotals_Employees
        Return MyBase.Channel.GPTotals_Employees(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, _
                intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of GPTotals_Employees.
    ''' </summary>
    Public Function GPTotals_EmployeesAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPTotals_EmployeesAsync
        Return MyBase.Channel.GPTotals_EmployeesAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, _
                intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same inputs as GPTotals_Employees plus intAnalysisType just before the dealer code; the
    ''' value is not checked here.
    ''' </summary>
    Public Function GPByEmployeesReport(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal intAnalysisType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPByEmployeesReport
        Return MyBase.Channel.GPByEmployeesReport(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, _
                intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, intAnalysisType, _
                strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPByEmployeesReport; twelve arguments forwarded in declaration order.
    ''' </summary>
    Public Function GPByEmployeesReportAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal intAnalysisType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPByEmployeesReportAsync
        Return MyBase.Channel.GPByEmployeesReportAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, _
                intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, intAnalysisType, _
                strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same parameter list as GPTotals_Employees but calls a separate service operation; this file
    ''' has no Async form of it.
    ''' </summary>
    Public Function GPTotals_EmployeesWithDetail(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPTotals_EmployeesWithDetail
        Return MyBase.Channel.GPTotals_EmployeesWithDetail(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, _
                intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode)
    End Function
End Class
