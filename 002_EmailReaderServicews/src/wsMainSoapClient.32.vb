
' Wraps a SOAP service contract in a WCF client. Each method passes its arguments, in the same
' order, to the channel held by ClientBase and returns whatever the service sends back, with no
' local checks, defaults or caching. Most operations come as a pair: a blocking call returning a
' DataSet or Integer, and an Async twin returning a Task of the same type. A few operations are
' built on request and response message objects: a hidden method implements the contract with the
' whole request, and a public overload copies loose arguments into a new request, calls through
' the interface, and unwraps the result only in its blocking form. Every call uses the one channel
' of the instance, so once that channel faults, later calls on the same client fail as well.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Sends a blind stock take scan lookup. sProductCodeBarCodeTrackableNo and
    ''' sSelectedDepartments each go as a single string, so any multi-value format inside them is
    ''' agreed between caller and service, not parsed here. The four Integer arguments travel
    ''' unchanged, so a zero or other sentinel reaches the service exactly as passed. The channel
    ''' call is positional, so keep the argument order identical to the contract.
    ''' </summary>
    Public Function GetScanedItemForBlindStockTake(ByVal sProductCodeBarCodeTrackableNo As String, ByVal sSelectedDepartments As String, ByVal iItemStatus As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetScanedItemForBlindStockTake
        Return MyBase.Channel.GetScanedItemForBlindStockTake(sProductCodeBarCodeTrackableNo, sSelectedDepartments, iItemStatus, iSiteID, iLocationID, iContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the scan lookup, with the same seven arguments in the same order. It hands back
    ''' the channel's Task without awaiting it, so the DataSet reaches the caller only through that
    ''' Task, and this method adds no continuation of its own.
    ''' </summary>
    Public Function GetScanedItemForBlindStockTakeAsync(ByVal sProductCodeBarCodeTrackableNo As String, ByVal sSelectedDepartments As String, ByVal iItemStatus As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetScanedItemForBlindStockTakeAsync
        Return MyBase.Channel.GetScanedItemForBlindStockTakeAsync(sProductCodeBarCodeTrackableNo, sSelectedDepartments, iItemStatus, iSiteID, iLocationID, iContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches stock take statuses for one iStockTakeStatusID as a DataSet. The ID is sent as
    ''' given, so what a zero or unknown ID returns, including an empty DataSet, is decided entirely
    ''' by the service.
    ''' </summary>
    Public Function StockTakeStatusList(ByVal iStockTakeStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTakeStatusList
        Return MyBase.Channel.StockTakeStatusList(iStockTakeStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockTakeStatusList. The arguments and their order match the blocking call, and
    ''' the Task completes with the same DataSet shape.
    ''' </summary>
    Public Function StockTakeStatusListAsync(ByVal iStockTakeStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTakeStatusListAsync
        Return MyBase.Channel.StockTakeStatusListAsync(iStockTakeStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Requests export rows for one stock take filtered by iDiscepancyTypeID. Both IDs are Integer
    ''' and are forwarded by position, so swapping them would still compile and would only show up
    ''' as wrong data from the service.
    ''' </summary>
    Public Function BlindStockTakeExportList(ByVal iStockTakeID As Integer, ByVal iDiscepancyTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BlindStockTakeExportList
        Return MyBase.Channel.BlindStockTakeExportList(iStockTakeID, iDiscepancyTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of BlindStockTakeExportList. It carries the same positional Integer pair, so the
    ''' same care about argument order applies.
    ''' </summary>
    Public Function BlindStockTakeExportListAsync(ByVal iStockTakeID As Integer, ByVal iDiscepancyTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BlindStockTakeExportListAsync
        Return MyBase.Channel.BlindStockTakeExportListAsync(iStockTakeID, iDiscepancyTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike most neighbours, this returns a single Integer for the site rather than a DataSet.
    ''' The client gives no special meaning to a zero or negative result; it returns whatever the
    ''' service sends.
    ''' </summary>
    Public Function PendingStockTakeList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.PendingStockTakeList
        Return MyBase.Channel.PendingStockTakeList(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PendingStockTakeList, completing with that same Integer.
    ''' </summary>
    Public Function PendingStockTakeListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.PendingStockTakeListAsync
        Return MyBase.Channel.PendingStockTakeListAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Posts a DataSet of import changes together with the employee ID, and returns the DataSet the
    ''' service sends back. Because dsChanges is serialized into the outgoing message, any changes
    ''' the service makes appear only in the returned DataSet, never in the object the caller passed
    ''' in.
    ''' </summary>
    Public Function StockTakeFileImportDetailSave(ByVal dsChanges As System.Data.DataSet, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTakeFileImportDetailSave
        Return MyBase.Channel.StockTakeFileImportDetailSave(dsChanges, iEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the import save. The caller should not reuse or alter dsChanges until the Task
    ''' completes, because the message is built from that DataSet.
    ''' </summary>
    Public Function StockTakeFileImportDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTakeFileImportDetailSaveAsync
        Return MyBase.Channel.StockTakeFileImportDetailSaveAsync(dsChanges, iEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Queries stock detail for one product at a site, location and container, with an item status.
    ''' Five Integer arguments sit side by side, so a reordering mistake here compiles silently and
    ''' surfaces only as wrong results.
    ''' </summary>
    Public Function StockDetailForProduct(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal ContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockDetailForProduct
        Return MyBase.Channel.StockDetailForProduct(SiteID, LocationID, ProductID, ItemStatus, ContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockDetailForProduct, with the same five Integers in the same order ahead of
    ''' strDealerCode.
    ''' </summary>
    Public Function StockDetailForProductAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal ContainerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockDetailForProductAsync
        Return MyBase.Channel.StockDetailForProductAsync(SiteID, LocationID, ProductID, ItemStatus, ContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden from IntelliSense by the EditorBrowsable attribute, this method implements the
    ''' contract member by taking a whole request object and returning the whole response. The
    ''' flattened overloads below reach the channel through this method, so any change here affects
    ''' them too.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListStockTakingReport(ByVal request As EmailReaderService.ws.ListStockTakingReportRequest) As EmailReaderService.ws.ListStockTakingReportResponse Implements EmailReaderService.ws.wsMainSoap.ListStockTakingReport
        Return MyBase.Channel.ListStockTakingReport(request)
    End Function
    
    ''' <summary>
    ''' Builds a fresh request from eight loose arguments, sends it through the contract method
    ''' above, and returns only the report bytes. Every request field is assigned here, so a field
    ''' later added to the request type would stay at its default unless a matching line is added.
    ''' WithReturnPool and ExcludeZero are Booleans while IncludeProducts is an Integer, so the
    ''' three flags are not interchangeable.
    ''' </summary>
    Public Function ListStockTakingReport(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal WithReturnPool As Boolean, ByVal IncludeProducts As Integer, ByVal ExcludeZero As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ListStockTakingReportRequest = New EmailReaderService.ws.ListStockTakingReportRequest()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.DepartmentID = DepartmentID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.WithReturnPool = WithReturnPool
        inValue.IncludeProducts = IncludeProducts
        inValue.ExcludeZero = ExcludeZero
        inValue.strDealerCode = strDealerCode
        ' Going through the interface reaches whichever method implements the contract member,
        ' here the request-object overload that forwards to the channel. The overload's own logic
        ' then stays limited to packing and unpacking.
        Dim retVal As EmailReaderService.ws.ListStockTakingReportResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ListStockTakingReport(inValue)
        ' Only ListStockTakingReportResult is read from the response. A Nothing result passes
        ' through CType as Nothing, so callers must check for it before reading the array.
        Return CType(retVal.ListStockTakingReportResult,Byte())
    End Function
    
    ''' <summary>
    ''' Hidden request-object Task form that implements the contract member. The flattened Async
    ''' overload below calls into it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListStockTakingReportAsync(ByVal request As EmailReaderService.ws.ListStockTakingReportRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListStockTakingReportResponse) Implements EmailReaderService.ws.wsMainSoap.ListStockTakingReportAsync
        Return MyBase.Channel.ListStockTakingReportAsync(request)
    End Function
    
    ''' <summary>
    ''' Packs the same eight fields as the blocking overload but returns the Task of the whole
    ''' response, not the bytes. A caller awaiting it must read ListStockTakingReportResult itself,
    ''' unlike with the blocking form.
    ''' </summary>
    Public Function ListStockTakingReportAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal WithReturnPool As Boolean, ByVal IncludeProducts As Integer, ByVal ExcludeZero As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListStockTakingReportResponse)
        Dim inValue As EmailReaderService.ws.ListStockTakingReportRequest = New EmailReaderService.ws.ListStockTakingReportRequest()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.DepartmentID = DepartmentID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.WithReturnPool = WithReturnPool
        inValue.IncludeProducts = IncludeProducts
        inValue.ExcludeZero = ExcludeZero
        inValue.strDealerCode = strDealerCode
        ' Calls through the interface, the same way the blocking overload does, so both flattened
        ' forms share a single route to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ListStockTakingReportAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Lists stock takes for one StockTakeID. The ID is sent unchanged, so any "all records"
    ''' convention for zero is defined only by the service.
    ''' </summary>
    Public Function ListStockTakes(ByVal StockTakeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListStockTakes
        Return MyBase.Channel.ListStockTakes(StockTakeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of ListStockTakes, with the same two arguments.
    ''' </summary>
    Public Function ListStockTakesAsync(ByVal StockTakeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListStockTakesAsync
        Return MyBase.Channel.ListStockTakesAsync(StockTakeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the most recent stock take data for a site and location. Both are Integer and go by
    ''' position, so keep SiteID first and LocationID second.
    ''' </summary>
    Public Function LatestStockTakeList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LatestStockTakeList
        Return MyBase.Channel.LatestStockTakeList(SiteID, LocationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of LatestStockTakeList, forwarding SiteID, LocationID and strDealerCode in that
    ''' order.
    ''' </summary>
    Public Function LatestStockTakeListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LatestStockTakeListAsync
        Return MyBase.Channel.LatestStockTakeListAsync(SiteID, LocationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of stock take changes and returns the service's DataSet. The reply is a
    ''' separate object, so the caller must take any values the service sets, such as keys, from the
    ''' returned DataSet.
    ''' </summary>
    Public Function SaveStockTake(ByVal DsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveStockTake
        Return MyBase.Channel.SaveStockTake(DsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SaveStockTake. Until the Task completes, the caller should treat DsChanges as
    ''' in use, because the outgoing message is built from it.
    ''' </summary>
    Public Function SaveStockTakeAsync(ByVal DsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveStockTakeAsync
        Return MyBase.Channel.SaveStockTakeAsync(DsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches the transfer status types. It takes only strDealerCode, so the whole lookup for that
    ''' code comes back in one DataSet.
    ''' </summary>
    Public Function StockTransferStatusTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTransferStatusTypeList
        Return MyBase.Channel.StockTransferStatusTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockTransferStatusTypeList.
    ''' </summary>
    Public Function StockTransferStatusTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTransferStatusTypeListAsync
        Return MyBase.Channel.StockTransferStatusTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches transaction types for the dealer code. Like the status type list, it takes no filter
    ''' of its own.
    ''' </summary>
    Public Function TransactionTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TransactionTypeList
        Return MyBase.Channel.TransactionTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of TransactionTypeList.
    ''' </summary>
    Public Function TransactionTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TransactionTypeListAsync
        Return MyBase.Channel.TransactionTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Searches products for an internal transfer using eight positional arguments that mix Integer
    ''' and String. intSiteID, intLocationID, intFilterStatus and intGRNID are all Integer and easy
    ''' to misplace, and strProduct, strTrackableNumber and strBatchNo are passed unchanged,
    ''' including Nothing or empty.
    ''' </summary>
    Public Function InternalTransferProductList(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intFilterStatus As Integer, ByVal strProduct As String, ByVal strTrackableNumber As String, ByVal intGRNID As Integer, ByVal strBatchNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InternalTransferProductList
        Return MyBase.Channel.InternalTransferProductList(intSiteID, intLocationID, intFilterStatus, strProduct, strTrackableNumber, intGRNID, strBatchNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of InternalTransferProductList, with the identical argument list.
    ''' </summary>
    Public Function InternalTransferProductListAsync(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intFilterStatus As Integer, ByVal strProduct As String, ByVal strTrackableNumber As String, ByVal intGRNID As Integer, ByVal strBatchNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InternalTransferProductListAsync
        Return MyBase.Channel.InternalTransferProductListAsync(intSiteID, intLocationID, intFilterStatus, strProduct, strTrackableNumber, intGRNID, strBatchNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Searches stock transfers by ID, reference, sites, statuses and a date range. FromDate and
    ''' ToDate are non-nullable Date values, so an open range cannot be sent as Nothing; a Date left
    ''' unset reaches the service as Date.MinValue.
    ''' </summary>
    Public Function StockTransferSearch(ByVal StockTransferID As Integer, ByVal Reference As String, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal TransferStatusID As Integer, ByVal ReceivingStatusID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTransferSearch
        Return MyBase.Channel.StockTransferSearch(StockTransferID, Reference, SendingSiteID, ReceivingSiteID, TransferStatusID, ReceivingStatusID, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockTransferSearch. The same rule about non-nullable FromDate and ToDate
    ''' applies.
    ''' </summary>
    Public Function StockTransferSearchAsync(ByVal StockTransferID As Integer, ByVal Reference As String, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal TransferStatusID As Integer, ByVal ReceivingStatusID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTransferSearchAsync
        Return MyBase.Channel.StockTransferSearchAsync(StockTransferID, Reference, SendingSiteID, ReceivingSiteID, TransferStatusID, ReceivingStatusID, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Produces the goods in transit report as a DataSet from ten arguments. withTrackable and
    ''' OnlyOutstanding are adjacent Booleans, so swapping them compiles and silently changes the
    ''' report. The non-nullable dates behave as in StockTransferSearch.
    ''' </summary>
    Public Function GoodsInTransitReport(ByVal ReportType As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteFrom As Integer, ByVal SiteTo As Integer, ByVal ProductCode As String, ByVal ProductCategory As Integer, ByVal withTrackable As Boolean, ByVal OnlyOutstanding As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GoodsInTransitReport
        Return MyBase.Channel.GoodsInTransitReport(ReportType, FromDate, ToDate, SiteFrom, SiteTo, ProductCode, ProductCategory, withTrackable, OnlyOutstanding, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of GoodsInTransitReport, with the same ten arguments in the same order.
    ''' </summary>
    Public Function GoodsInTransitReportAsync(ByVal ReportType As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteFrom As Integer, ByVal SiteTo As Integer, ByVal ProductCode As String, ByVal ProductCategory As Integer, ByVal withTrackable As Boolean, ByVal OnlyOutstanding As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GoodsInTransitReportAsync
        Return MyBase.Channel.GoodsInTransitReportAsync(ReportType, FromDate, ToDate, SiteFrom, SiteTo, ProductCode, ProductCategory, withTrackable, OnlyOutstanding, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches the report data for one stock transfer as a DataSet.
    ''' </summary>
    Public Function RptStockTransferList(ByVal StockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RptStockTransferList
        Return MyBase.Channel.RptStockTransferList(StockTransferID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of RptStockTransferList.
    ''' </summary>
    Public Function RptStockTransferListAsync(ByVal StockTransferID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RptStockTransferListAsync
        Return MyBase.Channel.RptStockTransferListAsync(StockTransferID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Loads one stock transfer by ID. Whether the DataSet holds header rows, detail rows or both
    ''' is set by the service, not by this client.
    ''' </summary>
    Public Function StockTransferSelect(ByVal StockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTransferSelect
        Return MyBase.Channel.StockTransferSelect(StockTransferID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockTransferSelect.
    ''' </summary>
    Public Function StockTransferSelectAsync(ByVal StockTransferID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTransferSelectAsync
        Return MyBase.Channel.StockTransferSelectAsync(StockTransferID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends transfer changes and returns the service's DataSet. The caller's dsChanges is not
    ''' updated by the call, so read results from the return value.
    ''' </summary>
    Public Function StockTransferUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTransferUpdate
        Return MyBase.Channel.StockTransferUpdate(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockTransferUpdate.
    ''' </summary>
    Public Function StockTransferUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTransferUpdateAsync
        Return MyBase.Channel.StockTransferUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Searches products for a transfer between two sites, filtered by name, code, bar code and
    ''' category. bOrderedProductsOnly is the only Boolean; the three text filters go as given, with
    ''' no trimming or null handling here.
    ''' </summary>
    Public Function StockTransferDetailProductSearch(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTransferDetailProductSearch
        Return MyBase.Channel.StockTransferDetailProductSearch(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockTransferDetailProductSearch, with the same nine arguments.
    ''' </summary>
    Public Function StockTransferDetailProductSearchAsync(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTransferDetailProductSearchAsync
        Return MyBase.Channel.StockTransferDetailProductSearchAsync(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same search as StockTransferDetailProductSearch but with SupplierID inserted just before
    ''' strDealerCode. Moving a call between the two variants changes the argument count, so the
    ''' compiler flags any call left unadjusted.
    ''' </summary>
    Public Function StockTransferDetailProductSearchForTPoint(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTransferDetailProductSearchForTPoint
        Return MyBase.Channel.StockTransferDetailProductSearchForTPoint(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the TPoint search, with SupplierID in the same tenth-from-start position.
    ''' </summary>
    Public Function StockTransferDetailProductSearchForTPointAsync(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTransferDetailProductSearchForTPointAsync
        Return MyBase.Channel.StockTransferDetailProductSearchForTPointAsync(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends sender and receiver inventory DataSets and an Integer array of selected trackable
    ''' items, and returns a single Integer. The array is passed as is, so an empty or Nothing array
    ''' reaches the service unchanged, and the two DataSets must stay in sender-then-receiver order.
    ''' </summary>
    Public Function StockTransferLocationUpdate(ByVal dsSenderInventory As System.Data.DataSet, ByVal dsReceiverInventory As System.Data.DataSet, ByVal iaSelectedTrackableItems() As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.StockTransferLocationUpdate
        Return MyBase.Channel.StockTransferLocationUpdate(dsSenderInventory, dsReceiverInventory, iaSelectedTrackableItems, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StockTransferLocationUpdate, completing with the Integer result. The array and
    ''' both DataSets are in use until the Task finishes.
    ''' </summary>
    Public Function StockTransferLocationUpdateAsync(ByVal dsSenderInventory As System.Data.DataSet, ByVal dsReceiverInventory As System.Data.DataSet, ByVal iaSelectedTrackableItems() As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.StockTransferLocationUpdateAsync
        Return MyBase.Channel.StockTransferLocationUpdateAsync(dsSenderInventory, dsReceiverInventory, iaSelectedTrackableItems, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists external suppliers for one ExternalSupplierID, returned as a DataSet.
    ''' </summary>
    Public Function ExternalSupplierList(ByVal ExternalSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExternalSupplierList
        Return MyBase.Channel.ExternalSupplierList(ExternalSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of ExternalSupplierList.
    ''' </summary>
    Public Function ExternalSupplierListAsync(ByVal ExternalSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExternalSupplierListAsync
        Return MyBase.Channel.ExternalSupplierListAsync(ExternalSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves external supplier data from DS and returns the service's DataSet. The caller's DS is
    ''' not modified by the call.
    ''' </summary>
    Public Function SaveExternalSupplier(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveExternalSupplier
        Return MyBase.Channel.SaveExternalSupplier(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SaveExternalSupplier.
    ''' </summary>
    Public Function SaveExternalSupplierAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveExternalSupplierAsync
        Return MyBase.Channel.SaveExternalSupplierAsync(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches the company list for the dealer code, with no other filter.
    ''' </summary>
    Public Function CompanyList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyList
        Return MyBase.Channel.CompanyList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanyList.
    ''' </summary>
    Public Function CompanyListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyListAsync
        Return MyBase.Channel.CompanyListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends company changes and returns the DataSet the service replies with.
    ''' </summary>
    Public Function CompanySave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanySave
        Return MyBase.Channel.CompanySave(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanySave.
    ''' </summary>
    Public Function CompanySaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanySaveAsync
        Return MyBase.Channel.CompanySaveAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists license modules. LicensedModulesOnly is forwarded unchanged, so the client itself
    ''' neither filters nor marks rows.
    ''' </summary>
    Public Function LicenseModuleList(ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LicenseModuleList
        Return MyBase.Channel.LicenseModuleList(LicensedModulesOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of LicenseModuleList.
    ''' </summary>
    Public Function LicenseModuleListAsync(ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LicenseModuleListAsync
        Return MyBase.Channel.LicenseModuleListAsync(LicensedModulesOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves license module changes and also sends LicensedModulesOnly, so the returned DataSet is
    ''' produced under that flag. Pass the same value used to load the data if the reply should line
    ''' up with it.
    ''' </summary>
    Public Function LicenseModuleSave(ByVal DSChanges As System.Data.DataSet, ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LicenseModuleSave
        Return MyBase.Channel.LicenseModuleSave(DSChanges, LicensedModulesOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of LicenseModuleSave, with the same three arguments.
    ''' </summary>
    Public Function LicenseModuleSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LicenseModuleSaveAsync
        Return MyBase.Channel.LicenseModuleSaveAsync(DSChanges, LicensedModulesOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches supplier companies for the dealer code as a DataSet.
    ''' </summary>
    Public Function CompanySupplierList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanySupplierList
        Return MyBase.Channel.CompanySupplierList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanySupplierList.
    ''' </summary>
    Public Function CompanySupplierListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanySupplierListAsync
        Return MyBase.Channel.CompanySupplierListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches supplier addresses. It is a separate call from CompanySupplierList, so a caller that
    ''' needs both makes two round trips.
    ''' </summary>
    Public Function CompanySupplierAddressList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanySupplierAddressList
        Return MyBase.Channel.CompanySupplierAddressList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanySupplierAddressList.
    ''' </summary>
    Public Function CompanySupplierAddressListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanySupplierAddressListAsync
        Return MyBase.Channel.CompanySupplierAddressListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches customer addresses, the customer counterpart of CompanySupplierAddressList.
    ''' </summary>
    Public Function CompanyCustomerAddressList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyCustomerAddressList
        Return MyBase.Channel.CompanyCustomerAddressList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanyCustomerAddressList.
    ''' </summary>
    Public Function CompanyCustomerAddressListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyCustomerAddressListAsync
        Return MyBase.Channel.CompanyCustomerAddressListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends supplier changes and returns the service's DataSet.
    ''' </summary>
    Public Function CompanySupplierSave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanySupplierSave
        Return MyBase.Channel.CompanySupplierSave(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanySupplierSave.
    ''' </summary>
    Public Function CompanySupplierSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanySupplierSaveAsync
        Return MyBase.Channel.CompanySupplierSaveAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches customer companies for the dealer code.
    ''' </summary>
    Public Function CompanyCustomerList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyCustomerList
        Return MyBase.Channel.CompanyCustomerList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanyCustomerList.
    ''' </summary>
    Public Function CompanyCustomerListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyCustomerListAsync
        Return MyBase.Channel.CompanyCustomerListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends customer changes and returns the service's DataSet, leaving DSChanges as it was.
    ''' </summary>
    Public Function CompanyCustomerSave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyCustomerSave
        Return MyBase.Channel.CompanyCustomerSave(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanyCustomerSave.
    ''' </summary>
    Public Function CompanyCustomerSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyCustomerSaveAsync
        Return MyBase.Channel.CompanyCustomerSaveAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists supplier types for the dealer code.
    ''' </summary>
    Public Function CompanySupplierTypesList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanySupplierTypesList
        Return MyBase.Channel.CompanySupplierTypesList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanySupplierTypesList.
    ''' </summary>
    Public Function CompanySupplierTypesListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanySupplierTypesListAsync
        Return MyBase.Channel.CompanySupplierTypesListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves supplier type changes and returns the service's DataSet.
    ''' </summary>
    Public Function CompanySupplierTypesSave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanySupplierTypesSave
        Return MyBase.Channel.CompanySupplierTypesSave(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CompanySupplierTypesSave.
    ''' </summary>
    Public Function CompanySupplierTypesSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanySupplierTypesSaveAsync
        Return MyBase.Channel.CompanySupplierTypesSaveAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches system settings for one SystemSettingID. The ID is sent unchanged, so what zero
    ''' means is up to the service.
    ''' </summary>
    Public Function SystemSettingList(ByVal SystemSettingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SystemSettingList
        Return MyBase.Channel.SystemSettingList(SystemSettingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SystemSettingList.
    ''' </summary>
    Public Function SystemSettingListAsync(ByVal SystemSettingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SystemSettingListAsync
        Return MyBase.Channel.SystemSettingListAsync(SystemSettingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same key as SystemSettingList but a different contract operation. The DataSet it returns is
    ''' whatever that operation sends and need not match SystemSettingList's shape.
    ''' </summary>
    Public Function SystemSettingListWithEmployeeList(ByVal SystemSettingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SystemSettingListWithEmployeeList
        Return MyBase.Channel.SystemSettingListWithEmployeeList(SystemSettingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SystemSettingListWithEmployeeList.
    ''' </summary>
    Public Function SystemSettingListWithEmployeeListAsync(ByVal SystemSettingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SystemSettingListWithEmployeeListAsync
        Return MyBase.Channel.SystemSettingListWithEmployeeListAsync(SystemSettingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends setting changes and returns the DataSet the service replies with.
    ''' </summary>
    Public Function SystemSettingUpdate(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SystemSettingUpdate
        Return MyBase.Channel.SystemSettingUpdate(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SystemSettingUpdate.
    ''' </summary>
    Public Function SystemSettingUpdateAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SystemSettingUpdateAsync
        Return MyBase.Channel.SystemSettingUpdateAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches customer mandatory field rows for one CustomerMandatoryFieldID.
    ''' </summary>
    Public Function CustomerMandatoryFieldList(ByVal CustomerMandatoryFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerMandatoryFieldList
        Return MyBase.Channel.CustomerMandatoryFieldList(CustomerMandatoryFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CustomerMandatoryFieldList. This is the last plain pass-through pair before the
    ''' message-object operations.
    ''' </summary>
    Public Function CustomerMandatoryFieldListAsync(ByVal CustomerMandatoryFieldID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerMandatoryFieldListAsync
        Return MyBase.Channel.CustomerMandatoryFieldListAsync(CustomerMandatoryFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden contract implementation taking a SaleOrderSearchForCustomerRetailWithNote request and
    ''' returning the SaleOrderSearchForCustomerRetailWithNote1 response. The flattened overload
    ''' below reaches the channel through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNote(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote) As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNote
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNote(request)
    End Function
    
    ''' <summary>
    ''' Copies twelve loose arguments, including bAllTypes and Note, into a new request and returns
    ''' only the DataSet result. StartDate and EndDate are non-nullable Date values, so a caller
    ''' passing Nothing sends Date.MinValue.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNote(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote = New EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote()
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.bAllTypes = bAllTypes
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the hidden request-object method, which forwards to
        ' the channel.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNote(inValue)
        ' The DataSet is taken straight from the response and may be Nothing if the service sent
        ' none.
        Return retVal.SaleOrderSearchForCustomerRetailWithNoteResult
    End Function
    
    ''' <summary>
    ''' Hidden Task form taking the request object, called by the flattened Async overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNoteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNoteAsync
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNoteAsync(request)
    End Function
    
    ''' <summary>
    ''' Packs the same twelve fields but returns the Task of the
    ''' SaleOrderSearchForCustomerRetailWithNote1 response, not a DataSet. An awaiting caller reads
    ''' SaleOrderSearchForCustomerRetailWithNoteResult itself.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNoteAsync(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote1)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote = New EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNote()
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.bAllTypes = bAllTypes
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNoteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden contract implementation for the WithNotes operation. It uses its own request and
    ''' response pair, distinct from the WithNote types above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNotes(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes) As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotes
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotes(request)
    End Function
    
    ''' <summary>
    ''' Differs from SaleOrderSearchForCustomerWithNote only by bShowAll, which is set just before
    ''' strDealerCode. The thirteen-argument call will not compile against the twelve-argument
    ''' WithNote overload, which keeps the two from being mixed by accident.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotes(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes = New EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes()
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.bAllTypes = bAllTypes
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.bShowAll = bShowAll
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface to the hidden WithNotes method, keeping this overload limited
        ' to packing and unpacking.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNotes(inValue)
        Return retVal.SaleOrderSearchForCustomerRetailWithNotesResult
    End Function
    
    ''' <summary>
    ''' Hidden Task form of the WithNotes operation, taking the request object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNotesAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotesAsync
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotesAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same thirteen-field request as the blocking WithNotes overload but returns the
    ''' wrapped response Task, leaving the caller to read
    ''' SaleOrderSearchForCustomerRetailWithNotesResult.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNotesAsync(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes1)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes = New EmailReaderService.ws.SaleOrderSearchForCustomerRetailWithNotes()
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.OrderStatusID = OrderStatusID
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        inValue.ProductCode = ProductCode
        inValue.EmployeeID = EmployeeID
        inValue.ChannelID = ChannelID
        inValue.bAllTypes = bAllTypes
        inValue.Note = Note
        inValue.LoginUser = LoginUser
        inValue.bShowAll = bShowAll
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNotesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden contract implementation of WithNote1, whose request type is
    ''' SaleOrderSearchForCustomerWithNoteRequest rather than the Retail-named type used by
    ''' SaleOrderSearchForCustomerWithNote.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNote1(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteRequest) As EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNote1
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNote1(request)
    End Function
    
    ''' <summary>
    ''' Eleven arguments with no bAllTypes, so Note and LoginUser sit one position earlier than in
    ''' SaleOrderSearchForCustomerWithNote. A call moved between the two will not compile until
    ''' bAllTypes is added or removed. Only the DataSet result is returned.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNote1(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteRequest = New EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteRequest()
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
        inValue.strDealerCode = strDealerCode
        ' As in the other flattened overloads, the interface call reaches the hidden
        ' request-object method and from there the channel.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNote1(inValue)
        Return retVal.SaleOrderSearchForCustomerWithNoteResult
    End Function
    
    ''' <summary>
    ''' Hidden Task form of WithNote1, taking the request object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNote1Async(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNote1Async
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNote1Async(request)
    End Function
    
    ''' <summary>
    ''' Packs the eleven WithNote1 fields and returns the Task of
    ''' SaleOrderSearchForCustomerWithNoteResponse. An awaiting caller reads
    ''' SaleOrderSearchForCustomerWithNoteResult itself.
    ''' </summary>
    Public Function SaleOrderSearchForCustomerWithNote1Async(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteRequest = New EmailReaderService.ws.SaleOrderSearchForCustomerWithNoteRequest()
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
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForCustomerWithNote1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden contract implementation of WithNotes1. It takes a
    ''' SaleOrderSearchForCustomerWithNotesRequest and returns the matching response object straight
    ''' from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForCustomerWithNotes1(ByVal request As EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesRequest) As EmailReaderService.ws.SaleOrderSearchForCustomerWithNotesResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForCustomerWithNotes1
        Return MyBase.Channel.SaleOrderSearchForCustomerWithNotes1(request)
    End Function
    
End Class
