' Client-side proxy methods for the wsMainSoap service contract. They cover connection searches,
' connection detail and component lists, commission lists, reports, and connection updates such as
' disconnect, reconnect and date changes. Every call goes out through the channel held by the
' ClientBase(Of wsMainSoap) base class. Many operations come in pairs: a contract member that
' takes a ready-made request object and hands it to the channel, and an overload with flat
' parameters that fills a new request object and sends it back through that member. Synchronous
' flat overloads unwrap the DataSet from the response, while async ones return the task of the
' whole response; the remaining operations take plain arguments and pass them straight to the
' channel.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Flat-parameter form of SearchConnectionsAsync. It copies its nineteen arguments into a fresh
    ''' SearchConnectionsRequest and sends that through the contract's request-taking
    ''' SearchConnectionsAsync. The task yields the whole SearchConnectionsResponse, not a DataSet,
    ''' so the caller reads the result member after awaiting. Arguments are copied without checks: a
    ''' Nothing string stays Nothing in the request, and a Date passed as Nothing arrives as
    ''' Date.MinValue because Date is a value type.
    ''' </summary>
    Public Function SearchConnectionsAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsResponse)
        ' A new request object is made on each call, so two calls never share or overwrite each
        ' other's parameter object.
        Dim inValue As EmailReaderService.ws.SearchConnectionsRequest = New EmailReaderService.ws.SearchConnectionsRequest()
        ' The authentication object travels inside the request body alongside the search filters,
        ' and nothing here checks it for Nothing before sending.
        inValue.cCalritroAuthentication = cCalritroAuthentication
        ' ServiceProviderID and the other Integer IDs pass straight through; the client gives no
        ' special meaning to 0 or negative values.
        inValue.ServiceProviderID = ServiceProviderID
        ' DateFrom and DateTo are passed exactly as received, so a range with DateFrom later than
        ' DateTo is not rejected here; any such check belongs to the service.
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        ' ConnectionReference, PhoneNumber and IMEI are free-text filters; no trimming or format
        ' check happens before they enter the request.
        inValue.ConnectionReference = ConnectionReference
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.SiteID = SiteID
        inValue.AllConnection = AllConnection
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        ' The disconnection date range is a second, separate pair of request fields, independent
        ' of DateFrom and DateTo; the parameter names mirror the request member names one for one.
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        ' LogedInEmployeeID is only forwarded; no filtering by employee happens on the client
        ' side.
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        ' SalePersonDealerManagerIDs is a single string, not a list, so several IDs must already
        ' be combined by the caller in whatever form the service accepts.
        inValue.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        inValue.DealerCode = DealerCode
        ' Every request field is assigned before the send, so the order of these assignments does
        ' not matter. Leaving one out would send whatever value the new request starts with for
        ' that field.
        inValue.bShowAll = bShowAll
        ' Casting Me to wsMainSoap routes the call to the one-argument contract member this class
        ' implements, not to this nineteen-argument overload, so the method cannot call itself.
        ' That member passes the request to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchConnectionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation that takes the prebuilt request and hands it to the channel
    ''' unchanged. It is marked Advanced so editors may hide it and point callers to the flat
    ''' overload, which builds the request for them.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerConnectionSearchWithEmployee(ByVal request As EmailReaderService.ws.DealerConnectionSearchWithEmployeeRequest) As EmailReaderService.ws.DealerConnectionSearchWithEmployeeResponse Implements EmailReaderService.ws.wsMainSoap.DealerConnectionSearchWithEmployee
        ' MyBase.Channel is the typed channel supplied by ClientBase. A communication failure or a
        ' SOAP fault from the service comes out of this call as an exception, and nothing in this
        ' class catches it.
        Return MyBase.Channel.DealerConnectionSearchWithEmployee(request)
    End Function
    
    ''' <summary>
    ''' Synchronous flat overload. It builds a DealerConnectionSearchWithEmployeeRequest from
    ''' eighteen arguments, sends it through the contract member above, and returns only the DataSet
    ''' held in DealerConnectionSearchWithEmployeeResult, dropping the response wrapper.
    ''' </summary>
    Public Function DealerConnectionSearchWithEmployee(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DealerConnectionSearchWithEmployeeRequest = New EmailReaderService.ws.DealerConnectionSearchWithEmployeeRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        ' Unlike SearchConnectionsAsync, this search carries DealerID and strDealerName and has no
        ' ConnectionStatusID or AllConnection flag, so the argument lists of the two searches are
        ' not interchangeable.
        inValue.DealerID = DealerID
        inValue.SiteID = SiteID
        inValue.strDealerName = strDealerName
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        ' This fills the request's EmployeeID member. SearchConnectionsAsync carries
        ' LogedInEmployeeID instead, so the two are different request fields.
        inValue.EmployeeID = EmployeeID
        inValue.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        inValue.strDealerCode = strDealerCode
        inValue.bShowAll = bShowAll
        ' The call goes through the interface so it reaches the request-taking implementation
        ' above. If the service call throws, retVal is never assigned and the exception leaves
        ' this method.
        Dim retVal As EmailReaderService.ws.DealerConnectionSearchWithEmployeeResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerConnectionSearchWithEmployee(inValue)
        ' Only the result member is returned. If the response carries Nothing there, the caller
        ' gets Nothing rather than an empty DataSet, because no substitution happens here.
        Return retVal.DealerConnectionSearchWithEmployeeResult
    End Function
    
    ''' <summary>
    ''' Async counterpart of the request-taking member. The request passes to the channel's async
    ''' operation, and the task is returned without being awaited here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerConnectionSearchWithEmployeeAsync(ByVal request As EmailReaderService.ws.DealerConnectionSearchWithEmployeeRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerConnectionSearchWithEmployeeResponse) Implements EmailReaderService.ws.wsMainSoap.DealerConnectionSearchWithEmployeeAsync
        ' The channel's task is returned as is, so any continuation or error handling is left to
        ' the caller.
        Return MyBase.Channel.DealerConnectionSearchWithEmployeeAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload with the same eighteen arguments as the synchronous one. It returns the
    ''' task of the whole DealerConnectionSearchWithEmployeeResponse, so after awaiting, the caller
    ''' must read DealerConnectionSearchWithEmployeeResult to get the DataSet that the sync version
    ''' returns directly.
    ''' </summary>
    Public Function DealerConnectionSearchWithEmployeeAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerConnectionSearchWithEmployeeResponse)
        ' Fields are filled in the same order as in the sync overload. If a field is added to the
        ' request, both overloads need the same assignment, or the two paths will send different
        ' searches.
        Dim inValue As EmailReaderService.ws.DealerConnectionSearchWithEmployeeRequest = New EmailReaderService.ws.DealerConnectionSearchWithEmployeeRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.DealerID = DealerID
        inValue.SiteID = SiteID
        inValue.strDealerName = strDealerName
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.EmployeeID = EmployeeID
        inValue.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        inValue.strDealerCode = strDealerCode
        inValue.bShowAll = bShowAll
        ' As in the sync overload, the interface cast selects the one-argument contract member,
        ' which forwards the request to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerConnectionSearchWithEmployeeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-taking contract member for the plain dealer connection search; the flat overloads
    ''' below build its DealerConnectionSearchRequest.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerConnectionSearch(ByVal request As EmailReaderService.ws.DealerConnectionSearchRequest) As EmailReaderService.ws.DealerConnectionSearchResponse Implements EmailReaderService.ws.wsMainSoap.DealerConnectionSearch
        Return MyBase.Channel.DealerConnectionSearch(request)
    End Function
    
    ''' <summary>
    ''' Sixteen-argument sync search. Compared with DealerConnectionSearchWithEmployee, it drops
    ''' EmployeeID, SalePersonDealerManagerIDs and bShowAll and adds bOnlyDespatchedConnection. For
    ''' example, a caller moving from the employee search to this one must remove those three values
    ''' and supply the despatched flag, since no overload matches the eighteen-argument list.
    ''' </summary>
    Public Function DealerConnectionSearch(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal bOnlyDespatchedConnection As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DealerConnectionSearchRequest = New EmailReaderService.ws.DealerConnectionSearchRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.DealerID = DealerID
        inValue.SiteID = SiteID
        inValue.strDealerName = strDealerName
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        ' Boolean has no unset state, so the service always receives an explicit True or False for
        ' this filter.
        inValue.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        inValue.strDealerCode = strDealerCode
        ' The interface cast routes the request through the contract implementation to the
        ' channel; the response wrapper is kept only long enough to read its result.
        Dim retVal As EmailReaderService.ws.DealerConnectionSearchResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerConnectionSearch(inValue)
        ' DealerConnectionSearchResult is returned directly, and the response object itself never
        ' reaches the caller.
        Return retVal.DealerConnectionSearchResult
    End Function
    
    ''' <summary>
    ''' Async request-taking member; the flat overload below is the usual way to reach it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerConnectionSearchAsync(ByVal request As EmailReaderService.ws.DealerConnectionSearchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerConnectionSearchResponse) Implements EmailReaderService.ws.wsMainSoap.DealerConnectionSearchAsync
        Return MyBase.Channel.DealerConnectionSearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload of the sixteen-argument search. It yields the task of
    ''' DealerConnectionSearchResponse, so the caller reads DealerConnectionSearchResult after
    ''' awaiting instead of receiving the DataSet directly.
    ''' </summary>
    Public Function DealerConnectionSearchAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal bOnlyDespatchedConnection As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerConnectionSearchResponse)
        Dim inValue As EmailReaderService.ws.DealerConnectionSearchRequest = New EmailReaderService.ws.DealerConnectionSearchRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.DealerID = DealerID
        inValue.SiteID = SiteID
        inValue.strDealerName = strDealerName
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        inValue.strDealerCode = strDealerCode
        ' Any change to the request fields must be made here and in the sync overload, so that
        ' both paths send the same search.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerConnectionSearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Operations in this style take plain parameters and pass no cCalritroAuthentication
    ''' object. Only the IDs and the dealer code travel with the call. Here the channel method
    ''' is called directly, with no request wrapper to build or unwrap.
    ''' </summary>
    Public Function ConnectionComponentCommissionList(ByVal ConnectionID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentCommissionList
        Return MyBase.Channel.ConnectionComponentCommissionList(ConnectionID, DealerCode)
    End Function
    
    ''' <summary>
    ''' The async form returns the channel's Task(Of DataSet) directly. Unlike the wrapped
    ''' operations, the awaited value is already the DataSet, and there is no result member to read.
    ''' </summary>
    Public Function ConnectionComponentCommissionListAsync(ByVal ConnectionID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentCommissionListAsync
        Return MyBase.Channel.ConnectionComponentCommissionListAsync(ConnectionID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as ConnectionComponentCommissionList, but keyed by ConnectionComponentID instead
    ''' of ConnectionID. Both are Integers, so passing one ID where the other belongs still
    ''' compiles, and only the service can tell them apart.
    ''' </summary>
    Public Function ConnectionComponentCommissionListForComponent(ByVal ConnectionComponentID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentCommissionListForComponent
        Return MyBase.Channel.ConnectionComponentCommissionListForComponent(ConnectionComponentID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; the Task(Of DataSet) comes straight from the channel.
    ''' </summary>
    Public Function ConnectionComponentCommissionListForComponentAsync(ByVal ConnectionComponentID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentCommissionListForComponentAsync
        Return MyBase.Channel.ConnectionComponentCommissionListForComponentAsync(ConnectionComponentID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Request-taking contract member for connection detail; its request carries the authentication
    ''' object, the ConnectionID and the dealer code.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListConnectionDetail(ByVal request As EmailReaderService.ws.ListConnectionDetailRequest) As EmailReaderService.ws.ListConnectionDetailResponse Implements EmailReaderService.ws.wsMainSoap.ListConnectionDetail
        Return MyBase.Channel.ListConnectionDetail(request)
    End Function
    
    ''' <summary>
    ''' Sync flat overload. Its three arguments become a ListConnectionDetailRequest, the request
    ''' goes through the contract member above, and only ListConnectionDetailResult is returned.
    ''' </summary>
    Public Function ListConnectionDetail(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ListConnectionDetailRequest = New EmailReaderService.ws.ListConnectionDetailRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ConnectionID = ConnectionID
        inValue.strDealerCode = strDealerCode
        ' The interface cast reaches the request-taking member by its contract name; the wrapper
        ' is read only for its result on the next line.
        Dim retVal As EmailReaderService.ws.ListConnectionDetailResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ListConnectionDetail(inValue)
        Return retVal.ListConnectionDetailResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListConnectionDetailAsync(ByVal request As EmailReaderService.ws.ListConnectionDetailRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListConnectionDetailResponse) Implements EmailReaderService.ws.wsMainSoap.ListConnectionDetailAsync
        Return MyBase.Channel.ListConnectionDetailAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload. The task yields the ListConnectionDetailResponse, so awaiting code
    ''' reads ListConnectionDetailResult itself.
    ''' </summary>
    Public Function ListConnectionDetailAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListConnectionDetailResponse)
        Dim inValue As EmailReaderService.ws.ListConnectionDetailRequest = New EmailReaderService.ws.ListConnectionDetailRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ConnectionID = ConnectionID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ListConnectionDetailAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Passes ds and the dealer code to the channel unchanged and returns whatever DataSet the
    ''' service answers with. Nothing here merges that answer back into ds, so the caller must use
    ''' the returned set.
    ''' </summary>
    Public Function SaveConnectionOnly(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveConnectionOnly
        Return MyBase.Channel.SaveConnectionOnly(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of SaveConnectionOnly; the answering DataSet arrives through the returned task.
    ''' </summary>
    Public Function SaveConnectionOnlyAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveConnectionOnlyAsync
        Return MyBase.Channel.SaveConnectionOnlyAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the connection ID, a ReconnectStatus code and the dealer code, and returns the Integer
    ''' the service produces. Neither integer is interpreted on the client side.
    ''' </summary>
    Public Function ReconnectConnection(ByVal ConnectionID As Integer, ByVal ReconnectStatus As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ReconnectConnection
        Return MyBase.Channel.ReconnectConnection(ConnectionID, ReconnectStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same three arguments; the Integer result arrives through the task.
    ''' </summary>
    Public Function ReconnectConnectionAsync(ByVal ConnectionID As Integer, ByVal ReconnectStatus As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ReconnectConnectionAsync
        Return MyBase.Channel.ReconnectConnectionAsync(ConnectionID, ReconnectStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The nine arguments are passed to the channel positionally, in this exact order. CallingBy,
    ''' SupplierID, CountryID, ProductCategoryID, ProductID, HandsetID and TariffID are all
    ''' Integers, so reordering them at a call site compiles but sends wrong values. The Boolean
    ''' result comes from the service unchanged.
    ''' </summary>
    Public Function CallConnectionCommissionCalculation(ByVal CallingBy As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CallConnectionCommissionCalculation
        Return MyBase.Channel.CallConnectionCommissionCalculation(CallingBy, SupplierID, CountryID, ProductCategoryID, ProductID, HandsetID, TariffID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same nine-argument order; the Boolean arrives through the task.
    ''' </summary>
    Public Function CallConnectionCommissionCalculationAsync(ByVal CallingBy As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CallConnectionCommissionCalculationAsync
        Return MyBase.Channel.CallConnectionCommissionCalculationAsync(CallingBy, SupplierID, CountryID, ProductCategoryID, ProductID, HandsetID, TariffID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Report call: the date range, five Integer ID filters, GroupingType and the dealer code go to
    ''' the channel as given, and the report comes back as a DataSet.
    ''' </summary>
    Public Function PenetrationReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal GroupingType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PenetrationReport
        Return MyBase.Channel.PenetrationReport(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, GroupingType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of PenetrationReport with the same argument order.
    ''' </summary>
    Public Function PenetrationReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal GroupingType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PenetrationReportAsync
        Return MyBase.Channel.PenetrationReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, GroupingType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Selects print data by SaleOrderID and ConnectionID. The ByDespatch variant below keeps
    ''' SaleOrderID and puts DespatchID in the same second position.
    ''' </summary>
    Public Function ConnectionProofApplicationPrintSelect(ByVal SaleOrderID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionProofApplicationPrintSelect
        Return MyBase.Channel.ConnectionProofApplicationPrintSelect(SaleOrderID, ConnectionID, strDealerCode)
    End Function
    
    Public Function ConnectionProofApplicationPrintSelectAsync(ByVal SaleOrderID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionProofApplicationPrintSelectAsync
        Return MyBase.Channel.ConnectionProofApplicationPrintSelectAsync(SaleOrderID, ConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The second argument is a DespatchID, not a ConnectionID. Both are Integers, so choosing the
    ''' wrong one of these two methods is not caught at compile time.
    ''' </summary>
    Public Function ConnectionProofApplicationPrintSelectByDespatch(ByVal SaleOrderID As Integer, ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionProofApplicationPrintSelectByDespatch
        Return MyBase.Channel.ConnectionProofApplicationPrintSelectByDespatch(SaleOrderID, DespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; the DataSet for the despatch arrives through the task.
    ''' </summary>
    Public Function ConnectionProofApplicationPrintSelectByDespatchAsync(ByVal SaleOrderID As Integer, ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionProofApplicationPrintSelectByDespatchAsync
        Return MyBase.Channel.ConnectionProofApplicationPrintSelectByDespatchAsync(SaleOrderID, DespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes ten arguments: the same date range and five ID filters as PenetrationReport, then
    ''' ReportOption and BreakdownType before the dealer code.
    ''' </summary>
    Public Function ConnectionPerformanceReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ReportOption As Integer, ByVal BreakdownType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionPerformanceReport
        Return MyBase.Channel.ConnectionPerformanceReport(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ReportOption, BreakdownType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same ten-argument order.
    ''' </summary>
    Public Function ConnectionPerformanceReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ReportOption As Integer, ByVal BreakdownType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionPerformanceReportAsync
        Return MyBase.Channel.ConnectionPerformanceReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ReportOption, BreakdownType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same layout as PenetrationReport, except that the eighth argument is ProductCategoryID
    ''' instead of GroupingType. Both are Integers, so mixing up the two calls still compiles.
    ''' </summary>
    Public Function NettConnectionReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NettConnectionReport
        Return MyBase.Channel.NettConnectionReport(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of NettConnectionReport with the same argument order.
    ''' </summary>
    Public Function NettConnectionReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NettConnectionReportAsync
        Return MyBase.Channel.NettConnectionReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the other reports, the fourth argument is EmployeeID where they take RegionID, and
    ''' LogedInEmployeeID comes eighth. The two employee IDs are distinct parameters, and both are
    ''' sent.
    ''' </summary>
    Public Function ConnectionAnalysisReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionAnalysisReport
        Return MyBase.Channel.ConnectionAnalysisReport(DateFrom, DateTo, CountryID, EmployeeID, SiteID, NetworkID, SupplierID, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form keeping EmployeeID fourth and LogedInEmployeeID eighth.
    ''' </summary>
    Public Function ConnectionAnalysisReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionAnalysisReportAsync
        Return MyBase.Channel.ConnectionAnalysisReportAsync(DateFrom, DateTo, CountryID, EmployeeID, SiteID, NetworkID, SupplierID, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eleven arguments: EmployeeID takes the seventh place, there is no SupplierID, and three
    ''' Boolean flags follow. The flags are sent independently, so nothing here stops OnlyInduvidual
    ''' and OnlyCompanies from both being True; the service decides what that combination returns.
    ''' </summary>
    Public Function ConnectionRenewalReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal OnlyNewAndUpgrades As Boolean, ByVal OnlyInduvidual As Boolean, ByVal OnlyCompanies As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionRenewalReport
        Return MyBase.Channel.ConnectionRenewalReport(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, EmployeeID, OnlyNewAndUpgrades, OnlyInduvidual, OnlyCompanies, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same eleven arguments and flag order.
    ''' </summary>
    Public Function ConnectionRenewalReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal OnlyNewAndUpgrades As Boolean, ByVal OnlyInduvidual As Boolean, ByVal OnlyCompanies As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionRenewalReportAsync
        Return MyBase.Channel.ConnectionRenewalReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, EmployeeID, OnlyNewAndUpgrades, OnlyInduvidual, OnlyCompanies, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-taking member for the connection list keyed by iSaleOrderID.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionList(ByVal request As EmailReaderService.ws.ConnectionListRequest) As EmailReaderService.ws.ConnectionListResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionList
        Return MyBase.Channel.ConnectionList(request)
    End Function
    
    ''' <summary>
    ''' Sync flat overload. It fills a ConnectionListRequest with the authentication object,
    ''' iSaleOrderID and the dealer code, calls the contract member, and returns
    ''' ConnectionListResult.
    ''' </summary>
    Public Function ConnectionList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ConnectionListRequest = New EmailReaderService.ws.ConnectionListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iSaleOrderID = iSaleOrderID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.ConnectionListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionList(inValue)
        Return retVal.ConnectionListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionListAsync(ByVal request As EmailReaderService.ws.ConnectionListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionListResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionListAsync
        Return MyBase.Channel.ConnectionListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload. Awaiting gives the ConnectionListResponse, whose ConnectionListResult
    ''' holds the DataSet.
    ''' </summary>
    Public Function ConnectionListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionListResponse)
        Dim inValue As EmailReaderService.ws.ConnectionListRequest = New EmailReaderService.ws.ConnectionListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iSaleOrderID = iSaleOrderID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-taking member for the customer connection list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionListForCustomer(ByVal request As EmailReaderService.ws.ConnectionListForCustomerRequest) As EmailReaderService.ws.ConnectionListForCustomerResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionListForCustomer
        Return MyBase.Channel.ConnectionListForCustomer(request)
    End Function
    
    ''' <summary>
    ''' Passes CustomerID together with SaleOrderID and the ExcludeSaleOrder flag. This method only
    ''' copies them into the request; how the service combines the flag with the sale order ID is
    ''' decided there.
    ''' </summary>
    Public Function ConnectionListForCustomer(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal ExcludeSaleOrder As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ConnectionListForCustomerRequest = New EmailReaderService.ws.ConnectionListForCustomerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.SaleOrderID = SaleOrderID
        inValue.ExcludeSaleOrder = ExcludeSaleOrder
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.ConnectionListForCustomerResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionListForCustomer(inValue)
        ' Returns ConnectionListForCustomerResult alone, without the response wrapper.
        Return retVal.ConnectionListForCustomerResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionListForCustomerAsync(ByVal request As EmailReaderService.ws.ConnectionListForCustomerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionListForCustomerResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionListForCustomerAsync
        Return MyBase.Channel.ConnectionListForCustomerAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload with the same five arguments; the task yields the response wrapper, not
    ''' the DataSet.
    ''' </summary>
    Public Function ConnectionListForCustomerAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal ExcludeSaleOrder As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionListForCustomerResponse)
        Dim inValue As EmailReaderService.ws.ConnectionListForCustomerRequest = New EmailReaderService.ws.ConnectionListForCustomerRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.SaleOrderID = SaleOrderID
        inValue.ExcludeSaleOrder = ExcludeSaleOrder
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionListForCustomerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-taking member whose request holds both a sale order ID and a connection ID.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionListByConnectionID(ByVal request As EmailReaderService.ws.ConnectionListByConnectionIDRequest) As EmailReaderService.ws.ConnectionListByConnectionIDResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionListByConnectionID
        Return MyBase.Channel.ConnectionListByConnectionID(request)
    End Function
    
    ''' <summary>
    ''' Takes iSaleOrderID and then iConnectionID. Swapping the two Integers compiles but puts each
    ''' value in the other's request field.
    ''' </summary>
    Public Function ConnectionListByConnectionID(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ConnectionListByConnectionIDRequest = New EmailReaderService.ws.ConnectionListByConnectionIDRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iSaleOrderID = iSaleOrderID
        inValue.iConnectionID = iConnectionID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.ConnectionListByConnectionIDResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionListByConnectionID(inValue)
        Return retVal.ConnectionListByConnectionIDResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionListByConnectionIDAsync(ByVal request As EmailReaderService.ws.ConnectionListByConnectionIDRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionListByConnectionIDResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionListByConnectionIDAsync
        Return MyBase.Channel.ConnectionListByConnectionIDAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload; after awaiting, read ConnectionListByConnectionIDResult for the
    ''' DataSet.
    ''' </summary>
    Public Function ConnectionListByConnectionIDAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionListByConnectionIDResponse)
        Dim inValue As EmailReaderService.ws.ConnectionListByConnectionIDRequest = New EmailReaderService.ws.ConnectionListByConnectionIDRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iSaleOrderID = iSaleOrderID
        inValue.iConnectionID = iConnectionID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionListByConnectionIDAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-taking member for the component list of one connection.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionComponentList(ByVal request As EmailReaderService.ws.ConnectionComponentListRequest) As EmailReaderService.ws.ConnectionComponentListResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentList
        Return MyBase.Channel.ConnectionComponentList(request)
    End Function
    
    ''' <summary>
    ''' Sync flat overload for one iConnectionID. It builds the request, sends it through the
    ''' contract member, and returns ConnectionComponentListResult.
    ''' </summary>
    Public Function ConnectionComponentList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ConnectionComponentListRequest = New EmailReaderService.ws.ConnectionComponentListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iConnectionID = iConnectionID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.ConnectionComponentListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionComponentList(inValue)
        Return retVal.ConnectionComponentListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionComponentListAsync(ByVal request As EmailReaderService.ws.ConnectionComponentListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionComponentListResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentListAsync
        Return MyBase.Channel.ConnectionComponentListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload; the task yields ConnectionComponentListResponse rather than the
    ''' DataSet.
    ''' </summary>
    Public Function ConnectionComponentListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionComponentListResponse)
        Dim inValue As EmailReaderService.ws.ConnectionComponentListRequest = New EmailReaderService.ws.ConnectionComponentListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iConnectionID = iConnectionID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionComponentListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Eight positional arguments go straight to the channel: the bTerminateOnly flag, the
    ''' connection, the disconnect date, a clawback reason ID and comment, and the employee and date
    ''' recorded for the update. UpdatedDate comes from the caller, so this method does not stamp
    ''' the current time itself.
    ''' </summary>
    Public Function ConnectionDisconnect(ByVal bTerminateOnly As Boolean, ByVal ConnectionID As Integer, ByVal Disconnectdate As Date, ByVal ClawbackReasonID As Integer, ByVal ClawbackComment As String, ByVal UpdatedEmployeeID As Integer, ByVal UpdatedDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ConnectionDisconnect
        Return MyBase.Channel.ConnectionDisconnect(bTerminateOnly, ConnectionID, Disconnectdate, ClawbackReasonID, ClawbackComment, UpdatedEmployeeID, UpdatedDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same eight-argument order; the Boolean arrives through the task.
    ''' </summary>
    Public Function ConnectionDisconnectAsync(ByVal bTerminateOnly As Boolean, ByVal ConnectionID As Integer, ByVal Disconnectdate As Date, ByVal ClawbackReasonID As Integer, ByVal ClawbackComment As String, ByVal UpdatedEmployeeID As Integer, ByVal UpdatedDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ConnectionDisconnectAsync
        Return MyBase.Channel.ConnectionDisconnectAsync(bTerminateOnly, ConnectionID, Disconnectdate, ClawbackReasonID, ClawbackComment, UpdatedEmployeeID, UpdatedDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a ReturnOrderID and a ConnectionID together with the updating employee; the Boolean is
    ''' the service's answer, returned unchanged.
    ''' </summary>
    Public Function DisconnectConnectionComponent(ByVal ReturnOrderID As Integer, ByVal ConnectionID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.DisconnectConnectionComponent
        Return MyBase.Channel.DisconnectConnectionComponent(ReturnOrderID, ConnectionID, UpdatedEmployeeID, strDealerCode)
    End Function
    
    Public Function DisconnectConnectionComponentAsync(ByVal ReturnOrderID As Integer, ByVal ConnectionID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.DisconnectConnectionComponentAsync
        Return MyBase.Channel.DisconnectConnectionComponentAsync(ReturnOrderID, ConnectionID, UpdatedEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends Activateddate and RenewalDate for one connection in a single call. Both are required
    ''' arguments, so a caller changing only one still has to supply a value for the other.
    ''' </summary>
    Public Function ConnectionDateChange(ByVal ConnectionID As Integer, ByVal Activateddate As Date, ByVal RenewalDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ConnectionDateChange
        Return MyBase.Channel.ConnectionDateChange(ConnectionID, Activateddate, RenewalDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; both dates are still required.
    ''' </summary>
    Public Function ConnectionDateChangeAsync(ByVal ConnectionID As Integer, ByVal Activateddate As Date, ByVal RenewalDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ConnectionDateChangeAsync
        Return MyBase.Channel.ConnectionDateChangeAsync(ConnectionID, Activateddate, RenewalDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-taking member for the connection view list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionViewList(ByVal request As EmailReaderService.ws.ConnectionViewListRequest) As EmailReaderService.ws.ConnectionViewListResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionViewList
        Return MyBase.Channel.ConnectionViewList(request)
    End Function
    
    ''' <summary>
    ''' Adds bUseDealerPriceAsCost to the request alongside iConnectionID. The flag passes through
    ''' untouched, and any effect it has on the returned DataSet comes from the service.
    ''' </summary>
    Public Function ConnectionViewList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ConnectionViewListRequest = New EmailReaderService.ws.ConnectionViewListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iConnectionID = iConnectionID
        inValue.bUseDealerPriceAsCost = bUseDealerPriceAsCost
        inValue.strDealerCode = strDealerCode
        ' The interface cast reaches the request-taking member; only ConnectionViewListResult is
        ' passed back to the caller.
        Dim retVal As EmailReaderService.ws.ConnectionViewListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionViewList(inValue)
        Return retVal.ConnectionViewListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionViewListAsync(ByVal request As EmailReaderService.ws.ConnectionViewListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionViewListResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionViewListAsync
        Return MyBase.Channel.ConnectionViewListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat overload with the same four arguments; awaiting gives ConnectionViewListResponse,
    ''' and its ConnectionViewListResult holds the DataSet.
    ''' </summary>
    Public Function ConnectionViewListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionViewListResponse)
        Dim inValue As EmailReaderService.ws.ConnectionViewListRequest = New EmailReaderService.ws.ConnectionViewListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iConnectionID = iConnectionID
        inValue.bUseDealerPriceAsCost = bUseDealerPriceAsCost
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionViewListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-taking contract member for the connection view search. Like the others, it hands the
    ''' request to the channel unchanged and returns the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionViewSearch(ByVal request As EmailReaderService.ws.ConnectionViewSearchRequest) As EmailReaderService.ws.ConnectionViewSearchResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionViewSearch
        Return MyBase.Channel.ConnectionViewSearch(request)
    End Function
    
End Class
