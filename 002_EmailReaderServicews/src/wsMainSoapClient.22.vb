
' Forwards calls to a remote SOAP service through the WCF channel that ClientBase keeps for this
' client, covering supplier and head-office return queries, print and export data, release version
' checks, phone number history and connection searches. Each operation comes as a blocking method
' and a Task-returning method. Some operations use wrapped request and response messages. For
' those, a request-form method hidden from IntelliSense passes the message straight to the
' channel, and a public overload with plain parameters copies them into a new request, calls the
' request form through the interface, and unwraps the result or ByRef outputs. The methods shown
' keep no state of their own beyond the base class channel.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocking call that hands the thirteen search values to the channel unchanged and returns the
    ''' DataSet the service sends back. Nothing is checked or defaulted here, so whatever a zero ID
    ''' or empty name means as a filter is decided on the service side.
    ''' </summary>
    Public Function SupplierReturnDetailProductSearchWithStartingID(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierReturnDetailProductSearchWithStartingID
        Return MyBase.Channel.SupplierReturnDetailProductSearchWithStartingID(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the call above, with the same thirteen arguments in the same order.
    ''' The caller awaits the DataSet, and transport or service faults are reported through the
    ''' task.
    ''' </summary>
    Public Function SupplierReturnDetailProductSearchWithStartingIDAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnDetailProductSearchWithStartingIDAsync
        Return MyBase.Channel.SupplierReturnDetailProductSearchWithStartingIDAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID)
    End Function
    
    ''' <summary>
    ''' Implements the interface with the wrapped message and passes it to the channel as is. The
    ''' plain-parameter overload below reaches this method through CType(Me, wsMainSoap), so both
    ''' paths end in the same channel call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierReturnDetailProductSearchWithStartingIDWithItems(ByVal request As EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest) As EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse Implements EmailReaderService.ws.wsMainSoap.SupplierReturnDetailProductSearchWithStartingIDWithItems
        Return MyBase.Channel.SupplierReturnDetailProductSearchWithStartingIDWithItems(request)
    End Function
    
    ''' <summary>
    ''' Plain-parameter overload for callers who do not want to build the message object. It copies
    ''' each argument into the request field of the same name, sends the request through the
    ''' interface method above, and returns only the byte array from the response wrapper. It
    ''' carries no Implements clause, so code holding the client as wsMainSoap cannot see it.
    ''' </summary>
    Public Function SupplierReturnDetailProductSearchWithStartingIDWithItems(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer) As Byte()
        ' A new request object is created on every call, so no values from an earlier search are
        ' carried into this one.
        Dim inValue As EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest = New EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest()
        inValue.SupplierReturnID = SupplierReturnID
        inValue.ReturnSiteID = ReturnSiteID
        inValue.SupplierID = SupplierID
        inValue.ProductName = ProductName
        inValue.ProductCode = ProductCode
        inValue.BarCode = BarCode
        inValue.ProductCategoryID = ProductCategoryID
        inValue.TrackableFormatID = TrackableFormatID
        inValue.TrackableNumber = TrackableNumber
        inValue.bReturnedProductsOnly = bReturnedProductsOnly
        inValue.strDealerCode = strDealerCode
        inValue.LocationID = LocationID
        inValue.intStartingDetailID = intStartingDetailID
        ' Casting Me to the interface routes the call through the request-form implementation
        ' rather than straight to the channel, so a change made there also applies to this
        ' overload.
        Dim retVal As EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SupplierReturnDetailProductSearchWithStartingIDWithItems(inValue)
        ' The byte array is returned as received; turning it into rows or records is left to the
        ' caller.
        Return retVal.SupplierReturnDetailProductSearchWithStartingIDWithItemsResult
    End Function
    
    ''' <summary>
    ''' Request-form async entry point and the target of the flattened async overload below. It
    ''' returns the channel's task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(ByVal request As EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync
        Return MyBase.Channel.SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same thirteen-field request as the blocking overload, but returns the task of the
    ''' whole response wrapper rather than of the byte array. After awaiting, the caller reads
    ''' SupplierReturnDetailProductSearchWithStartingIDWithItemsResult. Switching a caller from the
    ''' blocking form therefore changes the type it has to unwrap.
    ''' </summary>
    Public Function SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse)
        Dim inValue As EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest = New EmailReaderService.ws.SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest()
        inValue.SupplierReturnID = SupplierReturnID
        inValue.ReturnSiteID = ReturnSiteID
        inValue.SupplierID = SupplierID
        inValue.ProductName = ProductName
        inValue.ProductCode = ProductCode
        inValue.BarCode = BarCode
        inValue.ProductCategoryID = ProductCategoryID
        inValue.TrackableFormatID = TrackableFormatID
        inValue.TrackableNumber = TrackableNumber
        inValue.bReturnedProductsOnly = bReturnedProductsOnly
        inValue.strDealerCode = strDealerCode
        inValue.LocationID = LocationID
        inValue.intStartingDetailID = intStartingDetailID
        ' The task is returned unawaited, so nothing else runs in this method once the send has
        ' started.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Passes twelve filter values straight to the channel. ReturnDateBefore is a Date value type
    ''' and cannot be Nothing, so a caller that leaves it unset sends DateTime.MinValue.
    ''' </summary>
    Public Function SupplierReturnNotifications(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ProductID As Integer, ByVal ProductName As String, ByVal SupplierID As Integer, ByVal ReturnDateBefore As Date, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierReturnNotifications
        Return MyBase.Channel.SupplierReturnNotifications(SiteID, LocationID, ProductCategoryID, DepartmentID, ProductID, ProductName, SupplierID, ReturnDateBefore, NotificationType, EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the identical argument list; the DataSet arrives as the task's result.
    ''' </summary>
    Public Function SupplierReturnNotificationsAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ProductID As Integer, ByVal ProductName As String, ByVal SupplierID As Integer, ByVal ReturnDateBefore As Date, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnNotificationsAsync
        Return MyBase.Channel.SupplierReturnNotificationsAsync(SiteID, LocationID, ProductCategoryID, DepartmentID, ProductID, ProductName, SupplierID, ReturnDateBefore, NotificationType, EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Direct channel call keyed by one supplier return ID plus strDealerCode. It returns the
    ''' DataSet the service builds for printing, and the arguments go onto the channel method in the
    ''' same order and under the same names.
    ''' </summary>
    Public Function SupplierReturnPrintSelect(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierReturnPrintSelect
        Return MyBase.Channel.SupplierReturnPrintSelect(SupplierReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the print query; the DataSet is the task's result.
    ''' </summary>
    Public Function SupplierReturnPrintSelectAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnPrintSelectAsync
        Return MyBase.Channel.SupplierReturnPrintSelectAsync(SupplierReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as the supplier print query, but takes a head-office return ID. Both IDs are
    ''' plain Integers, so the compiler cannot catch a value passed to the wrong one of the two
    ''' methods.
    ''' </summary>
    Public Function HeadOfficeReturnPrintSelect(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnPrintSelect
        Return MyBase.Channel.HeadOfficeReturnPrintSelect(HeadOfficeReturnID, strDealerCode)
    End Function
    
    Public Function HeadOfficeReturnPrintSelectAsync(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnPrintSelectAsync
        Return MyBase.Channel.HeadOfficeReturnPrintSelectAsync(HeadOfficeReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' GRNID and strDealerCode are passed in the same order to the channel method, and the
    ''' received-return DataSet comes back unchanged.
    ''' </summary>
    Public Function ReturnReceivedPrintSelect(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReturnReceivedPrintSelect
        Return MyBase.Channel.ReturnReceivedPrintSelect(GRNID, strDealerCode)
    End Function
    
    Public Function ReturnReceivedPrintSelectAsync(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReturnReceivedPrintSelectAsync
        Return MyBase.Channel.ReturnReceivedPrintSelectAsync(GRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten search values go straight to the channel. RALevelID is a Short, unlike the Integer IDs
    ''' around it, so converting an Integer above 32767 into it raises OverflowException under VB's
    ''' default overflow checking.
    ''' </summary>
    Public Function SupplierDespatchSearchPending(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierDespatchSearchPending
        Return MyBase.Channel.SupplierDespatchSearchPending(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the same Short range applies to RALevelID.
    ''' </summary>
    Public Function SupplierDespatchSearchPendingAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierDespatchSearchPendingAsync
        Return MyBase.Channel.SupplierDespatchSearchPendingAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the item status check. The request carries a DataSet out to the
    ''' service, and the response carries one back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierReturnCheckCurrentItemStatus(ByVal request As EmailReaderService.ws.SupplierReturnCheckCurrentItemStatusRequest) As EmailReaderService.ws.SupplierReturnCheckCurrentItemStatusResponse Implements EmailReaderService.ws.wsMainSoap.SupplierReturnCheckCurrentItemStatus
        Return MyBase.Channel.SupplierReturnCheckCurrentItemStatus(request)
    End Function
    
    ''' <summary>
    ''' Round-trips the caller's DataSet. The DataSet goes out in the request, and the caller's
    ''' dsItem variable is then reassigned to the response's DataSet. After the call the variable
    ''' holds whatever the service returned.
    ''' </summary>
    Public Sub SupplierReturnCheckCurrentItemStatus(ByRef dsItem As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
        Dim inValue As EmailReaderService.ws.SupplierReturnCheckCurrentItemStatusRequest = New EmailReaderService.ws.SupplierReturnCheckCurrentItemStatusRequest()
        ' SiteID and strDealerCode travel with the DataSet in the same request; only dsItem is
        ' read back afterwards.
        inValue.dsItem = dsItem
        inValue.SiteID = SiteID
        inValue.strDealerCode = strDealerCode
        ' If this call throws, the assignment below never runs, and the caller's dsItem keeps the
        ' reference it had before.
        Dim retVal As EmailReaderService.ws.SupplierReturnCheckCurrentItemStatusResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SupplierReturnCheckCurrentItemStatus(inValue)
        dsItem = retVal.dsItem
    End Sub
    
    ''' <summary>
    ''' The async form takes only the request object and yields the response wrapper. A caller that
    ''' wants the returned DataSet reads dsItem from it after awaiting, since no ByRef write-back
    ''' can happen on a task path.
    ''' </summary>
    Public Function SupplierReturnCheckCurrentItemStatusAsync(ByVal request As EmailReaderService.ws.SupplierReturnCheckCurrentItemStatusRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierReturnCheckCurrentItemStatusResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnCheckCurrentItemStatusAsync
        Return MyBase.Channel.SupplierReturnCheckCurrentItemStatusAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a DataSet for the given return ID from the channel. The shown code writes no file
    ''' itself, so producing any spreadsheet from the rows is left to the caller.
    ''' </summary>
    Public Function SupplierReturnExportToExcel(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierReturnExportToExcel
        Return MyBase.Channel.SupplierReturnExportToExcel(SupplierReturnID, strDealerCode)
    End Function
    
    Public Function SupplierReturnExportToExcelAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnExportToExcelAsync
        Return MyBase.Channel.SupplierReturnExportToExcelAsync(SupplierReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the version check. Both the request and the response carry sURL
    ''' and bIsCompulsory, and the flattened overload below maps these to its ByRef parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RetailLatestVersion(ByVal request As EmailReaderService.ws.RetailLatestVersionRequest) As EmailReaderService.ws.RetailLatestVersionResponse Implements EmailReaderService.ws.wsMainSoap.RetailLatestVersion
        Return MyBase.Channel.RetailLatestVersion(request)
    End Function
    
    ''' <summary>
    ''' Maps two in-out values through the message wrapper. sURL and bIsCompulsory are copied into
    ''' the request, then overwritten from the response, and the function result is the version
    ''' string. For example, a caller that passes bIsCompulsory = False finds True in the same
    ''' variable afterwards if the response sets it.
    ''' </summary>
    Public Function RetailLatestVersion(ByRef sURL As String, ByRef bIsCompulsory As Boolean, ByVal strDealerCode As String) As String
        Dim inValue As EmailReaderService.ws.RetailLatestVersionRequest = New EmailReaderService.ws.RetailLatestVersionRequest()
        ' The current values of both ByRef variables are sent as input, so the service receives
        ' whatever the caller's variables held before the call.
        inValue.sURL = sURL
        inValue.bIsCompulsory = bIsCompulsory
        inValue.strDealerCode = strDealerCode
        ' The response is read only after the call returns. If the call throws, neither ByRef
        ' variable is touched.
        Dim retVal As EmailReaderService.ws.RetailLatestVersionResponse = CType(Me, EmailReaderService.ws.wsMainSoap).RetailLatestVersion(inValue)
        ' The write-back runs in this order: sURL, then bIsCompulsory, then the returned version
        ' string.
        sURL = retVal.sURL
        bIsCompulsory = retVal.bIsCompulsory
        Return retVal.RetailLatestVersionResult
    End Function
    
    ''' <summary>
    ''' The async form returns the whole response. After awaiting, the caller reads sURL,
    ''' bIsCompulsory and RetailLatestVersionResult from it, because ByRef parameters cannot be
    ''' filled through a task.
    ''' </summary>
    Public Function RetailLatestVersionAsync(ByVal request As EmailReaderService.ws.RetailLatestVersionRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RetailLatestVersionResponse) Implements EmailReaderService.ws.wsMainSoap.RetailLatestVersionAsync
        Return MyBase.Channel.RetailLatestVersionAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the version-check variant that also sends b64BitVersion.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RetailLatestVersionNew(ByVal request As EmailReaderService.ws.RetailLatestVersionNewRequest) As EmailReaderService.ws.RetailLatestVersionNewResponse Implements EmailReaderService.ws.wsMainSoap.RetailLatestVersionNew
        Return MyBase.Channel.RetailLatestVersionNew(request)
    End Function
    
    ''' <summary>
    ''' Follows the same in-out pattern as RetailLatestVersion, with one extra input, b64BitVersion.
    ''' Because it is ByVal, b64BitVersion is sent but never written back.
    ''' </summary>
    Public Function RetailLatestVersionNew(ByRef sURL As String, ByRef bIsCompulsory As Boolean, ByVal b64BitVersion As Boolean, ByVal strDealerCode As String) As String
        Dim inValue As EmailReaderService.ws.RetailLatestVersionNewRequest = New EmailReaderService.ws.RetailLatestVersionNewRequest()
        inValue.sURL = sURL
        inValue.bIsCompulsory = bIsCompulsory
        ' b64BitVersion and strDealerCode are inputs only; the response is not read for either of
        ' them.
        inValue.b64BitVersion = b64BitVersion
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface to the request-form method above, which makes the channel
        ' call.
        Dim retVal As EmailReaderService.ws.RetailLatestVersionNewResponse = CType(Me, EmailReaderService.ws.wsMainSoap).RetailLatestVersionNew(inValue)
        sURL = retVal.sURL
        bIsCompulsory = retVal.bIsCompulsory
        ' The caller's sURL and bIsCompulsory have been updated by this point, and the version
        ' string is returned last.
        Return retVal.RetailLatestVersionNewResult
    End Function
    
    ''' <summary>
    ''' Async twin of the request form. The caller must read sURL and bIsCompulsory from the awaited
    ''' response, because nothing is copied back here.
    ''' </summary>
    Public Function RetailLatestVersionNewAsync(ByVal request As EmailReaderService.ws.RetailLatestVersionNewRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RetailLatestVersionNewResponse) Implements EmailReaderService.ws.wsMainSoap.RetailLatestVersionNewAsync
        Return MyBase.Channel.RetailLatestVersionNewAsync(request)
    End Function
    
    ''' <summary>
    ''' The parameter is named DealerCode rather than strDealerCode as in the return queries. The
    ''' name matters only to callers using named arguments, since the value reaches the channel by
    ''' position.
    ''' </summary>
    Public Function PreviousPhoneNumberList(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PreviousPhoneNumberList
        Return MyBase.Channel.PreviousPhoneNumberList(CustomerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the DataSet is the task's result.
    ''' </summary>
    Public Function PreviousPhoneNumberListAsync(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PreviousPhoneNumberListAsync
        Return MyBase.Channel.PreviousPhoneNumberListAsync(CustomerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the connection search that returns a byte array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnectionsByte(ByVal request As EmailReaderService.ws.SearchConnectionsByteRequest) As EmailReaderService.ws.SearchConnectionsByteResponse Implements EmailReaderService.ws.wsMainSoap.SearchConnectionsByte
        Return MyBase.Channel.SearchConnectionsByte(request)
    End Function
    
    ''' <summary>
    ''' Copies all seventeen filters into a new request and returns only the byte array from the
    ''' response. DateFrom, DateTo and the two disconnection bounds are Date values and cannot be
    ''' Nothing, so an unset bound goes out as DateTime.MinValue. How the service treats that value
    ''' is up to the service.
    ''' </summary>
    Public Function SearchConnectionsByte(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SearchConnectionsByteRequest = New EmailReaderService.ws.SearchConnectionsByteRequest()
        ' This code places the authentication object in the request body as an ordinary field next
        ' to the search values; it is not added as a separate header.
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
        ' Field names such as dtDisconnecteDateFrom and sTarrifName must match the request class
        ' exactly, spelling included. Renaming either side on its own stops this from compiling.
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        inValue.DealerCode = DealerCode
        ' Routed through the interface so that the request-form method above makes the single
        ' channel call.
        Dim retVal As EmailReaderService.ws.SearchConnectionsByteResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SearchConnectionsByte(inValue)
        Return retVal.SearchConnectionsByteResult
    End Function
    
    ''' <summary>
    ''' Request-form async entry point for the byte-array search; it returns the channel's task
    ''' unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnectionsByteAsync(ByVal request As EmailReaderService.ws.SearchConnectionsByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsByteResponse) Implements EmailReaderService.ws.wsMainSoap.SearchConnectionsByteAsync
        Return MyBase.Channel.SearchConnectionsByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same seventeen-field request as the blocking overload but returns the task of the
    ''' response wrapper. After awaiting, the bytes are in SearchConnectionsByteResult.
    ''' </summary>
    Public Function SearchConnectionsByteAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsByteResponse)
        Dim inValue As EmailReaderService.ws.SearchConnectionsByteRequest = New EmailReaderService.ws.SearchConnectionsByteRequest()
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
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        inValue.DealerCode = DealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SearchConnectionsByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the proof-pending manager search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProofPendingConnectionSearchForManager(ByVal request As EmailReaderService.ws.ProofPendingConnectionSearchForManagerRequest) As EmailReaderService.ws.ProofPendingConnectionSearchForManagerResponse Implements EmailReaderService.ws.wsMainSoap.ProofPendingConnectionSearchForManager
        Return MyBase.Channel.ProofPendingConnectionSearchForManager(request)
    End Function
    
    ''' <summary>
    ''' Puts nine values, including the authentication object, into a new request and unwraps the
    ''' byte array from the response. The PAC-number, credit-check and connection searches below
    ''' share these leading parameters, but the last two add NetworkStatus at the end. A call copied
    ''' between them must add or drop that argument.
    ''' </summary>
    Public Function ProofPendingConnectionSearchForManager(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProofPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.ProofPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        ' Goes through the interface so that the request-form method above makes the channel call;
        ' the result field is then the only part of the response used.
        Dim retVal As EmailReaderService.ws.ProofPendingConnectionSearchForManagerResponse = CType(Me, EmailReaderService.ws.wsMainSoap).ProofPendingConnectionSearchForManager(inValue)
        Return retVal.ProofPendingConnectionSearchForManagerResult
    End Function
    
    ''' <summary>
    ''' Request-form async entry point; it returns the channel's task of the wrapped response
    ''' unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProofPendingConnectionSearchForManagerAsync(ByVal request As EmailReaderService.ws.ProofPendingConnectionSearchForManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProofPendingConnectionSearchForManagerResponse) Implements EmailReaderService.ws.wsMainSoap.ProofPendingConnectionSearchForManagerAsync
        Return MyBase.Channel.ProofPendingConnectionSearchForManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the response wrapper rather than of the bytes. After awaiting, read
    ''' ProofPendingConnectionSearchForManagerResult.
    ''' </summary>
    Public Function ProofPendingConnectionSearchForManagerAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProofPendingConnectionSearchForManagerResponse)
        Dim inValue As EmailReaderService.ws.ProofPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.ProofPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ProofPendingConnectionSearchForManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the PAC-number pending search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PACNumberPendingConnectionSearchForManager(ByVal request As EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerRequest) As EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerResponse Implements EmailReaderService.ws.wsMainSoap.PACNumberPendingConnectionSearchForManager
        Return MyBase.Channel.PACNumberPendingConnectionSearchForManager(request)
    End Function
    
    ''' <summary>
    ''' Takes the same nine inputs as the proof-pending search and returns the same byte-array
    ''' result. Only the request type, response type and service operation differ. Arguments meant
    ''' for one search therefore compile and run against the other without error.
    ''' </summary>
    Public Function PACNumberPendingConnectionSearchForManager(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        Dim retVal As EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerResponse = CType(Me, EmailReaderService.ws.wsMainSoap).PACNumberPendingConnectionSearchForManager(inValue)
        Return retVal.PACNumberPendingConnectionSearchForManagerResult
    End Function
    
    ''' <summary>
    ''' Request-form async entry point for the PAC-number search; it returns the channel's task
    ''' unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PACNumberPendingConnectionSearchForManagerAsync(ByVal request As EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerResponse) Implements EmailReaderService.ws.wsMainSoap.PACNumberPendingConnectionSearchForManagerAsync
        Return MyBase.Channel.PACNumberPendingConnectionSearchForManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the response wrapper. After awaiting, read
    ''' PACNumberPendingConnectionSearchForManagerResult to get the bytes.
    ''' </summary>
    Public Function PACNumberPendingConnectionSearchForManagerAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerResponse)
        Dim inValue As EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.PACNumberPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).PACNumberPendingConnectionSearchForManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the credit-check pending search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreditCheckPendingConnectionSearchForManager(ByVal request As EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerRequest) As EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerResponse Implements EmailReaderService.ws.wsMainSoap.CreditCheckPendingConnectionSearchForManager
        Return MyBase.Channel.CreditCheckPendingConnectionSearchForManager(request)
    End Function
    
    ''' <summary>
    ''' Adds NetworkStatus as a tenth input after DealerCode. Otherwise it follows the same copy,
    ''' send and unwrap steps as the proof-pending search, and returns the byte array from the
    ''' response.
    ''' </summary>
    Public Function CreditCheckPendingConnectionSearchForManager(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        ' NetworkStatus is the one field this request has beyond the nine it shares with the proof
        ' and PAC-number searches.
        inValue.NetworkStatus = NetworkStatus
        Dim retVal As EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerResponse = CType(Me, EmailReaderService.ws.wsMainSoap).CreditCheckPendingConnectionSearchForManager(inValue)
        Return retVal.CreditCheckPendingConnectionSearchForManagerResult
    End Function
    
    ''' <summary>
    ''' Request-form async entry point for the credit-check search; it returns the channel's task
    ''' unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreditCheckPendingConnectionSearchForManagerAsync(ByVal request As EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerResponse) Implements EmailReaderService.ws.wsMainSoap.CreditCheckPendingConnectionSearchForManagerAsync
        Return MyBase.Channel.CreditCheckPendingConnectionSearchForManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Same ten-field request as the blocking overload. The task yields the response wrapper, whose
    ''' CreditCheckPendingConnectionSearchForManagerResult holds the bytes.
    ''' </summary>
    Public Function CreditCheckPendingConnectionSearchForManagerAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerResponse)
        Dim inValue As EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.CreditCheckPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        inValue.NetworkStatus = NetworkStatus
        Return CType(Me, EmailReaderService.ws.wsMainSoap).CreditCheckPendingConnectionSearchForManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the connection-pending search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionPendingConnectionSearchForManager(ByVal request As EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerRequest) As EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionPendingConnectionSearchForManager
        Return MyBase.Channel.ConnectionPendingConnectionSearchForManager(request)
    End Function
    
    ''' <summary>
    ''' Takes the same ten inputs in the same order as the credit-check search, NetworkStatus last,
    ''' and returns the byte array unwrapped from its own response type.
    ''' </summary>
    Public Function ConnectionPendingConnectionSearchForManager(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        inValue.NetworkStatus = NetworkStatus
        Dim retVal As EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerResponse = CType(Me, EmailReaderService.ws.wsMainSoap).ConnectionPendingConnectionSearchForManager(inValue)
        Return retVal.ConnectionPendingConnectionSearchForManagerResult
    End Function
    
    ''' <summary>
    ''' Request-form async entry point for the connection-pending search; it returns the channel's
    ''' task unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionPendingConnectionSearchForManagerAsync(ByVal request As EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionPendingConnectionSearchForManagerAsync
        Return MyBase.Channel.ConnectionPendingConnectionSearchForManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the response wrapper. After awaiting, read
    ''' ConnectionPendingConnectionSearchForManagerResult.
    ''' </summary>
    Public Function ConnectionPendingConnectionSearchForManagerAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerResponse)
        Dim inValue As EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerRequest = New EmailReaderService.ws.ConnectionPendingConnectionSearchForManagerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sConnectionReference = sConnectionReference
        inValue.sPhoneNumber = sPhoneNumber
        inValue.iConnectionStatusID = iConnectionStatusID
        inValue.iSiteiD = iSiteiD
        inValue.sDealerName = sDealerName
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.DealerCode = DealerCode
        inValue.NetworkStatus = NetworkStatus
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ConnectionPendingConnectionSearchForManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-form entry point for the connection search that returns a DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnections(ByVal request As EmailReaderService.ws.SearchConnectionsRequest) As EmailReaderService.ws.SearchConnectionsResponse Implements EmailReaderService.ws.wsMainSoap.SearchConnections
        Return MyBase.Channel.SearchConnections(request)
    End Function
    
    ''' <summary>
    ''' DataSet counterpart of SearchConnectionsByte with two more inputs, making nineteen. The
    ''' shared seventeen keep their order, SalePersonDealerManagerIDs sits just before DealerCode,
    ''' and bShowAll comes last. This matters when a positional call is converted from the
    ''' byte-array form.
    ''' </summary>
    Public Function SearchConnections(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SearchConnectionsRequest = New EmailReaderService.ws.SearchConnectionsRequest()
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
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        ' SalePersonDealerManagerIDs is a single String, so any group of IDs reaches the service
        ' as one value. The shown code passes it through without parsing.
        inValue.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        inValue.DealerCode = DealerCode
        inValue.bShowAll = bShowAll
        ' Routed through the interface so that the request-form method above makes the channel
        ' call; only SearchConnectionsResult is taken from the response.
        Dim retVal As EmailReaderService.ws.SearchConnectionsResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SearchConnections(inValue)
        Return retVal.SearchConnectionsResult
    End Function
    
    ''' <summary>
    ''' Takes a request object the caller has already built and returns the channel's task of the
    ''' response wrapper. The DataSet is in SearchConnectionsResult after awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnectionsAsync(ByVal request As EmailReaderService.ws.SearchConnectionsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsResponse) Implements EmailReaderService.ws.wsMainSoap.SearchConnectionsAsync
        Return MyBase.Channel.SearchConnectionsAsync(request)
    End Function
    
End Class
