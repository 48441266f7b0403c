' Client-side proxy for a SOAP service, built on WCF's ClientBase, covering goods received,
' despatch, trackable numbers, reports and reference numbers, with each operation also passing a
' strDealerCode value. Every interface member hands its arguments straight to MyBase.Channel, so
' each call is a remote round trip, and any communication or service fault reaches the caller
' unchanged because nothing here catches it. Operations whose contract uses wrapped request and
' response messages also get a flat-parameter overload. That overload copies each argument into a
' new request object, calls the interface member through CType(Me, wsMainSoap), and unpacks one
' result field. The synchronous flat overloads return that unpacked value, while the asynchronous
' ones return the task of the whole response message. The class keeps no state of its own, so
' channel lifetime, opening and closing follow the ClientBase rules.
Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Message-contract form of the byte-array GRN search, hidden from normal IntelliSense listings
    ''' by the Advanced browsable state. It is the member that satisfies the interface, so the flat
    ''' overload below also ends up here; changing this body changes both paths.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GRNSearchByte(ByVal request As EmailReaderService.ws.GRNSearchByteRequest) As EmailReaderService.ws.GRNSearchByteResponse Implements EmailReaderService.ws.wsMainSoap.GRNSearchByte
        ' ClientBase creates the channel on first access to Channel and opens it implicitly if the
        ' client was not opened, so the first call pays the connection cost.
        Return MyBase.Channel.GRNSearchByte(request)
    End Function
    
    ''' <summary>
    ''' Flat convenience form: fifteen separate values go in and only the result byte array comes
    ''' out, handed back exactly as the service sent it. Several adjacent parameters share a type
    ''' (five Strings after SupplierID, three Integers in a row), so swapping two arguments at a
    ''' call site compiles without complaint.
    ''' </summary>
    Public Function GRNSearchByte(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As Byte()
        ' A new request object is built on every call, so concurrent calls on the same client
        ' never share or overwrite each other's request fields.
        Dim inValue As EmailReaderService.ws.GRNSearchByteRequest = New EmailReaderService.ws.GRNSearchByteRequest()
        inValue.GrnRef = GrnRef
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.StatusID = StatusID
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderNo = OrderNo
        inValue.SupplierInvoiceRef = SupplierInvoiceRef
        inValue.DespatchRef = DespatchRef
        inValue.ProductName = ProductName
        inValue.ProductCode = ProductCode
        inValue.BarCode = BarCode
        inValue.TrackableFormatID = TrackableFormatID
        inValue.TrackableNumber = TrackableNumber
        inValue.strDealerCode = strDealerCode
        ' Casting Me to the interface reaches the member that carries the Implements clause, which
        ' is the request-form overload above, so both entry points share the same single channel
        ' call.
        Dim retVal As EmailReaderService.ws.GRNSearchByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).GRNSearchByte(inValue)
        ' Unwraps the response message so callers see only the byte array; the response object
        ' itself is not kept.
        Return retVal.GRNSearchByteResult
    End Function
    
    ''' <summary>
    ''' Asynchronous message-contract form. It returns the channel's task directly, so the result is
    ''' the full response message and callers read GRNSearchByteResult themselves after awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GRNSearchByteAsync(ByVal request As EmailReaderService.ws.GRNSearchByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GRNSearchByteResponse) Implements EmailReaderService.ws.wsMainSoap.GRNSearchByteAsync
        Return MyBase.Channel.GRNSearchByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous flat overload, this returns the task of the whole response message,
    ''' not a Byte() array. A caller switching from the synchronous form must add the
    ''' GRNSearchByteResult step after awaiting.
    ''' </summary>
    Public Function GRNSearchByteAsync(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GRNSearchByteResponse)
        ' The request is filled field by field in the same order as the synchronous overload; any
        ' new request field has to be added to both overloads.
        Dim inValue As EmailReaderService.ws.GRNSearchByteRequest = New EmailReaderService.ws.GRNSearchByteRequest()
        inValue.GrnRef = GrnRef
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.StatusID = StatusID
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderNo = OrderNo
        inValue.SupplierInvoiceRef = SupplierInvoiceRef
        inValue.DespatchRef = DespatchRef
        inValue.ProductName = ProductName
        inValue.ProductCode = ProductCode
        inValue.BarCode = BarCode
        inValue.TrackableFormatID = TrackableFormatID
        inValue.TrackableNumber = TrackableNumber
        inValue.strDealerCode = strDealerCode
        ' There is no Await here: the channel's task is returned as is, and this method does not
        ' touch the request object after the call.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).GRNSearchByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-contract form of the pending supplier invoice search, satisfying the interface
    ''' member. The flat overload below routes through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingSupplierInvoiceSearch(ByVal request As EmailReaderService.ws.PendingSupplierInvoiceSearchRequest) As EmailReaderService.ws.PendingSupplierInvoiceSearchResponse Implements EmailReaderService.ws.wsMainSoap.PendingSupplierInvoiceSearch
        Return MyBase.Channel.PendingSupplierInvoiceSearch(request)
    End Function
    
    ''' <summary>
    ''' Takes seven values, a subset of the GRN search filters plus DeliveryRef, and returns the
    ''' result byte array unwrapped from the response. GrnRef, OrderNo and DeliveryRef are all
    ''' Strings, so their order at call sites matters.
    ''' </summary>
    Public Function PendingSupplierInvoiceSearch(ByVal GrnRef As String, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal DeliveryRef As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.PendingSupplierInvoiceSearchRequest = New EmailReaderService.ws.PendingSupplierInvoiceSearchRequest()
        inValue.GrnRef = GrnRef
        inValue.StatusID = StatusID
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderNo = OrderNo
        inValue.DeliveryRef = DeliveryRef
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface so that the request-form overload above performs the only
        ' channel call.
        Dim retVal As EmailReaderService.ws.PendingSupplierInvoiceSearchResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingSupplierInvoiceSearch(inValue)
        ' Only the PendingSupplierInvoiceSearchResult field is handed back to the caller.
        Return retVal.PendingSupplierInvoiceSearchResult
    End Function
    
    ''' <summary>
    ''' Asynchronous request form; the awaited value is the response message, not the byte array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingSupplierInvoiceSearchAsync(ByVal request As EmailReaderService.ws.PendingSupplierInvoiceSearchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingSupplierInvoiceSearchResponse) Implements EmailReaderService.ws.wsMainSoap.PendingSupplierInvoiceSearchAsync
        Return MyBase.Channel.PendingSupplierInvoiceSearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the response message. Callers read PendingSupplierInvoiceSearchResult
    ''' after awaiting, unlike the synchronous overload, which unwraps it for them.
    ''' </summary>
    Public Function PendingSupplierInvoiceSearchAsync(ByVal GrnRef As String, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal DeliveryRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingSupplierInvoiceSearchResponse)
        Dim inValue As EmailReaderService.ws.PendingSupplierInvoiceSearchRequest = New EmailReaderService.ws.PendingSupplierInvoiceSearchRequest()
        inValue.GrnRef = GrnRef
        inValue.StatusID = StatusID
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderNo = OrderNo
        inValue.DeliveryRef = DeliveryRef
        inValue.strDealerCode = strDealerCode
        ' The channel's task is returned without awaiting, so any error carried by the task shows
        ' up when the caller awaits it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingSupplierInvoiceSearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plain forwarding operation with no message wrapper: the two arguments go to the channel in
    ''' declaration order and the DataSet comes back as the service produced it.
    ''' </summary>
    Public Function GRNProductClassTrackingData(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNProductClassTrackingData
        Return MyBase.Channel.GRNProductClassTrackingData(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the tracking-data call. Its argument list must stay identical to the
    ''' synchronous form so both match the interface.
    ''' </summary>
    Public Function GRNProductClassTrackingDataAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNProductClassTrackingDataAsync
        Return MyBase.Channel.GRNProductClassTrackingDataAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards five arguments positionally. GRNID, iPurchaseOrderID and iSupplierID are all
    ''' Integers, so a reordered call site compiles but queries the wrong records.
    ''' </summary>
    Public Function GRNReceivedProduct(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNReceivedProduct
        Return MyBase.Channel.GRNReceivedProduct(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of GRNReceivedProduct, with the same argument order and the same risk of
    ''' silently swapped Integer arguments.
    ''' </summary>
    Public Function GRNReceivedProductAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNReceivedProductAsync
        Return MyBase.Channel.GRNReceivedProductAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has exactly the same parameter list as GRNReceivedProduct but calls a different service
    ''' operation, so choosing the wrong one of the two compiles cleanly.
    ''' </summary>
    Public Function GRNReportReceivedProduct(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNReportReceivedProduct
        Return MyBase.Channel.GRNReportReceivedProduct(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the report variant. It keeps the same five-argument order as its synchronous
    ''' partner.
    ''' </summary>
    Public Function GRNReportReceivedProductAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNReportReceivedProductAsync
        Return MyBase.Channel.GRNReportReceivedProductAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eight positional arguments forwarded unchanged. Name, ProductCode, BarCode and
    ''' SupplierProductCode are all Strings, so the order at the call site is the only thing keeping
    ''' the filters apart.
    ''' </summary>
    Public Function GRNDetailProductSearch(ByVal PurchaseOrderID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal SupplierProductCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNDetailProductSearch
        Return MyBase.Channel.GRNDetailProductSearch(PurchaseOrderID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, SupplierProductCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the GRN detail product search, with the arguments forwarded in the same
    ''' order.
    ''' </summary>
    Public Function GRNDetailProductSearchAsync(ByVal PurchaseOrderID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal SupplierProductCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNDetailProductSearchAsync
        Return MyBase.Channel.GRNDetailProductSearchAsync(PurchaseOrderID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, SupplierProductCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Integer result directly. This proxy does no range checking, so any
    ''' value the service sends, including zero or a negative number, reaches the caller.
    ''' </summary>
    Public Function GetNotRemovableQtyForDeallocate(ByVal iProductID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.GetNotRemovableQtyForDeallocate
        Return MyBase.Channel.GetNotRemovableQtyForDeallocate(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task of Integer counterpart. Awaiting it yields the same value the synchronous call returns.
    ''' </summary>
    Public Function GetNotRemovableQtyForDeallocateAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.GetNotRemovableQtyForDeallocateAsync
        Return MyBase.Channel.GetNotRemovableQtyForDeallocateAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the product, the quantity to remove and the site, and returns the service's Boolean
    ''' answer. The quantity is passed through without any checks on this side.
    ''' </summary>
    Public Function CheckIsRemovableForDeallocation(ByVal iProductID As Integer, ByVal iRemovedQty As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckIsRemovableForDeallocation
        Return MyBase.Channel.CheckIsRemovableForDeallocation(iProductID, iRemovedQty, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the removability check, with the same four arguments in the same order.
    ''' </summary>
    Public Function CheckIsRemovableForDeallocationAsync(ByVal iProductID As Integer, ByVal iRemovedQty As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckIsRemovableForDeallocationAsync
        Return MyBase.Channel.CheckIsRemovableForDeallocationAsync(iProductID, iRemovedQty, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the status, supplier, date range and VAT flag. The two Date parameters are value
    ''' types, so they can never be Nothing; how an open range is expressed is up to the caller and
    ''' the service.
    ''' </summary>
    Public Function GetGRNReport(ByVal istatus As Integer, ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal bExcludeVat As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetGRNReport
        Return MyBase.Channel.GetGRNReport(istatus, iSupplier, dstartDate, dEndDate, bExcludeVat, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the GRN report query, with the same argument order.
    ''' </summary>
    Public Function GetGRNReportAsync(ByVal istatus As Integer, ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal bExcludeVat As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetGRNReportAsync
        Return MyBase.Channel.GetGRNReportAsync(istatus, iSupplier, dstartDate, dEndDate, bExcludeVat, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Site, product name and a start and end date are forwarded unchanged; the start date must
    ''' come before the end date in the argument list.
    ''' </summary>
    Public Function GetStockWriteOffReportDetails(ByVal iSiteID As Integer, ByVal strProductName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetStockWriteOffReportDetails
        Return MyBase.Channel.GetStockWriteOffReportDetails(iSiteID, strProductName, dtStartDate, dtEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the stock write-off report query.
    ''' </summary>
    Public Function GetStockWriteOffReportDetailsAsync(ByVal iSiteID As Integer, ByVal strProductName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetStockWriteOffReportDetailsAsync
        Return MyBase.Channel.GetStockWriteOffReportDetailsAsync(iSiteID, strProductName, dtStartDate, dtEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Supplier invoice query over a date range. The four arguments are forwarded in declaration
    ''' order.
    ''' </summary>
    Public Function GetGRNSupplierInvoice(ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetGRNSupplierInvoice
        Return MyBase.Channel.GetGRNSupplierInvoice(iSupplier, dstartDate, dEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the supplier invoice query.
    ''' </summary>
    Public Function GetGRNSupplierInvoiceAsync(ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetGRNSupplierInvoiceAsync
        Return MyBase.Channel.GetGRNSupplierInvoiceAsync(iSupplier, dstartDate, dEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up a despatch by its Integer id and returns the DataSet from the service.
    ''' </summary>
    Public Function DespatchlistForGRN(ByVal iDespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchlistForGRN
        Return MyBase.Channel.DespatchlistForGRN(iDespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the despatch list lookup.
    ''' </summary>
    Public Function DespatchlistForGRNAsync(ByVal iDespatchID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchlistForGRNAsync
        Return MyBase.Channel.DespatchlistForGRNAsync(iDespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The despatch id parameter is spelled iDespathID here; only its position matters on the
    ''' channel call, so renaming it would not change what the service receives.
    ''' </summary>
    Public Function DespatchProductListforGRN(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchProductListforGRN
        Return MyBase.Channel.DespatchProductListforGRN(iDespathID, iGRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin. Both Integer ids are forwarded in the same order as the synchronous form.
    ''' </summary>
    Public Function DespatchProductListforGRNAsync(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchProductListforGRNAsync
        Return MyBase.Channel.DespatchProductListforGRNAsync(iDespathID, iGRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends two DataSets plus the dealer code and returns a DataSet. The first argument goes into
    ''' the dsChanges slot and the second into dsReceivedGoods; since both have the same type, the
    ''' compiler cannot catch them being swapped.
    ''' </summary>
    Public Function InternalGRNSave(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InternalGRNSave
        Return MyBase.Channel.InternalGRNSave(dsChanges, dsReceivedGoods, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the internal GRN save. The same two-DataSet ordering rule applies.
    ''' </summary>
    Public Function InternalGRNSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InternalGRNSaveAsync
        Return MyBase.Channel.InternalGRNSaveAsync(dsChanges, dsReceivedGoods, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same parameter list as DespatchProductListforGRN but a different service operation; the two
    ''' are easy to confuse at call sites.
    ''' </summary>
    Public Function DespatchReceivedproductList(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchReceivedproductList
        Return MyBase.Channel.DespatchReceivedproductList(iDespathID, iGRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the received-product list for a despatch.
    ''' </summary>
    Public Function DespatchReceivedproductListAsync(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchReceivedproductListAsync
        Return MyBase.Channel.DespatchReceivedproductListAsync(iDespathID, iGRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eleven positional arguments, with strDealerCode in the middle rather than last and the dates
    ''' after it. Any call site that assumes the dealer code comes last will misplace values.
    ''' </summary>
    Public Function OutstandingDeliveriesSearch(ByVal TRackingNumber As String, ByVal OrderReference As String, ByVal OrderStatusID As Integer, ByVal SupplierID As Integer, ByVal Type As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ProductCode As String, ByVal ProductName As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.OutstandingDeliveriesSearch
        Return MyBase.Channel.OutstandingDeliveriesSearch(TRackingNumber, OrderReference, OrderStatusID, SupplierID, Type, SiteID, strDealerCode, DateFrom, DateTo, ProductCode, ProductName)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. It keeps the unusual mid-list position of strDealerCode.
    ''' </summary>
    Public Function OutstandingDeliveriesSearchAsync(ByVal TRackingNumber As String, ByVal OrderReference As String, ByVal OrderStatusID As Integer, ByVal SupplierID As Integer, ByVal Type As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ProductCode As String, ByVal ProductName As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.OutstandingDeliveriesSearchAsync
        Return MyBase.Channel.OutstandingDeliveriesSearchAsync(TRackingNumber, OrderReference, OrderStatusID, SupplierID, Type, SiteID, strDealerCode, DateFrom, DateTo, ProductCode, ProductName)
    End Function
    
    ''' <summary>
    ''' bExternal is declared Integer, so any integer is accepted and sent; the proxy does not
    ''' restrict it to two values.
    ''' </summary>
    Public Function GRNOutstandingCheck(ByVal iPurchaseOrderID As Integer, ByVal iDespatchID As Integer, ByVal bExternal As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.GRNOutstandingCheck
        Return MyBase.Channel.GRNOutstandingCheck(iPurchaseOrderID, iDespatchID, bExternal, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task of Integer counterpart of the outstanding check.
    ''' </summary>
    Public Function GRNOutstandingCheckAsync(ByVal iPurchaseOrderID As Integer, ByVal iDespatchID As Integer, ByVal bExternal As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.GRNOutstandingCheckAsync
        Return MyBase.Channel.GRNOutstandingCheckAsync(iPurchaseOrderID, iDespatchID, bExternal, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The whole id list travels as one String; the proxy does not split, validate or format it, so
    ''' the caller must build it in whatever form the service expects.
    ''' </summary>
    Public Function TrackableItemListForIDList(ByVal TrackableItemIDList As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForIDList
        Return MyBase.Channel.TrackableItemListForIDList(TrackableItemIDList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the id-list lookup.
    ''' </summary>
    Public Function TrackableItemListForIDListAsync(ByVal TrackableItemIDList As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForIDListAsync
        Return MyBase.Channel.TrackableItemListForIDListAsync(TrackableItemIDList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards site, product, trackable item and ConnectionID to the service, which returns a
    ''' DataSet. All four are Integers, so their order at the call site matters.
    ''' </summary>
    Public Function PickTrackableItem(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal TrackableItemID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PickTrackableItem
        Return MyBase.Channel.PickTrackableItem(SiteID, ProductID, TrackableItemID, ConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PickTrackableItem.
    ''' </summary>
    Public Function PickTrackableItemAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal TrackableItemID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PickTrackableItemAsync
        Return MyBase.Channel.PickTrackableItemAsync(SiteID, ProductID, TrackableItemID, ConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists trackable items for a GRN and one of its detail lines.
    ''' </summary>
    Public Function TrackableItemListForGRN(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForGRN
        Return MyBase.Channel.TrackableItemListForGRN(iGRNID, iGRNDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the per-GRN trackable item list.
    ''' </summary>
    Public Function TrackableItemListForGRNAsync(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForGRNAsync
        Return MyBase.Channel.TrackableItemListForGRNAsync(iGRNID, iGRNDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four Integer filters plus the dealer code, forwarded positionally.
    ''' </summary>
    Public Function TrackableNumberList(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableNumberList
        Return MyBase.Channel.TrackableNumberList(iSiteID, iLocationID, iProductID, iItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of TrackableNumberList.
    ''' </summary>
    Public Function TrackableNumberListAsync(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberListAsync
        Return MyBase.Channel.TrackableNumberListAsync(iSiteID, iLocationID, iProductID, iItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The request and response types here are named TrackableItemListForEdit and
    ''' TrackableItemListForEdit1 even though the proxy member is TrackableNumberList1; the names
    ''' differ, but this is the member that implements the interface operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableNumberList1(ByVal request As EmailReaderService.ws.TrackableItemListForEdit) As EmailReaderService.ws.TrackableItemListForEdit1 Implements EmailReaderService.ws.wsMainSoap.TrackableNumberList1
        Return MyBase.Channel.TrackableNumberList1(request)
    End Function
    
    ''' <summary>
    ''' Adds a TrackableItemID filter to the four used by TrackableNumberList and returns the
    ''' DataSet unwrapped from the response message.
    ''' </summary>
    Public Function TrackableNumberList1(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.TrackableItemListForEdit = New EmailReaderService.ws.TrackableItemListForEdit()
        inValue.iSiteID = iSiteID
        inValue.iLocationID = iLocationID
        inValue.iProductID = iProductID
        inValue.iItemStatusID = iItemStatusID
        inValue.TrackableItemID = TrackableItemID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch reaches the request-form overload above, so the channel is called in
        ' one place.
        Dim retVal As EmailReaderService.ws.TrackableItemListForEdit1 = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableNumberList1(inValue)
        ' The result field is named after the message type, TrackableItemListForEditResult, not
        ' after this method.
        Return retVal.TrackableItemListForEditResult
    End Function
    
    ''' <summary>
    ''' Asynchronous request form. Awaiting gives the TrackableItemListForEdit1 message, not the
    ''' DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableNumberList1Async(ByVal request As EmailReaderService.ws.TrackableItemListForEdit) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListForEdit1) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberList1Async
        Return MyBase.Channel.TrackableNumberList1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the response message, so callers read TrackableItemListForEditResult
    ''' after awaiting.
    ''' </summary>
    Public Function TrackableNumberList1Async(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListForEdit1)
        Dim inValue As EmailReaderService.ws.TrackableItemListForEdit = New EmailReaderService.ws.TrackableItemListForEdit()
        inValue.iSiteID = iSiteID
        inValue.iLocationID = iLocationID
        inValue.iProductID = iProductID
        inValue.iItemStatusID = iItemStatusID
        inValue.TrackableItemID = TrackableItemID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableNumberList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Looks up trackable numbers by a number string and its format id, on top of the site,
    ''' location, product and status filters.
    ''' </summary>
    Public Function TrackableNumberListForNo(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableNumberListForNo
        Return MyBase.Channel.TrackableNumberListForNo(iSiteID, iLocationID, iProductID, iItemStatusID, TrackableNo, TrackableFormatID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the by-number lookup.
    ''' </summary>
    Public Function TrackableNumberListForNoAsync(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberListForNoAsync
        Return MyBase.Channel.TrackableNumberListForNoAsync(iSiteID, iLocationID, iProductID, iItemStatusID, TrackableNo, TrackableFormatID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches one trackable number record set by its Integer id for editing.
    ''' </summary>
    Public Function ListTrackableNumberforEdit(ByVal iTrackableNoID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListTrackableNumberforEdit
        Return MyBase.Channel.ListTrackableNumberforEdit(iTrackableNoID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the edit lookup.
    ''' </summary>
    Public Function ListTrackableNumberforEditAsync(ByVal iTrackableNoID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListTrackableNumberforEditAsync
        Return MyBase.Channel.ListTrackableNumberforEditAsync(iTrackableNoID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes and returns the service's Boolean answer. The proxy does not
    ''' inspect the DataSet or pick out only its changed rows.
    ''' </summary>
    Public Function TrackableNumberEdit(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.TrackableNumberEdit
        Return MyBase.Channel.TrackableNumberEdit(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the DataSet-based edit.
    ''' </summary>
    Public Function TrackableNumberEditAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberEditAsync
        Return MyBase.Channel.TrackableNumberEditAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Field-by-field alternative to TrackableNumberEdit. Item id, format id, number text and user
    ''' id are forwarded in that order.
    ''' </summary>
    Public Function TrackableNumberUpdate(ByVal tItemid As Integer, ByVal tFormatID As Integer, ByVal tNo As String, ByVal tUserID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.TrackableNumberUpdate
        Return MyBase.Channel.TrackableNumberUpdate(tItemid, tFormatID, tNo, tUserID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the field-level update.
    ''' </summary>
    Public Function TrackableNumberUpdateAsync(ByVal tItemid As Integer, ByVal tFormatID As Integer, ByVal tNo As String, ByVal tUserID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberUpdateAsync
        Return MyBase.Channel.TrackableNumberUpdateAsync(tItemid, tFormatID, tNo, tUserID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a number and its format id and returns whatever DataSet the service builds for that
    ''' pair.
    ''' </summary>
    Public Function CheckTrackableNumber(ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CheckTrackableNumber
        Return MyBase.Channel.CheckTrackableNumber(TrackableNo, TrackableFormatID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of CheckTrackableNumber.
    ''' </summary>
    Public Function CheckTrackableNumberAsync(ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CheckTrackableNumberAsync
        Return MyBase.Channel.CheckTrackableNumberAsync(TrackableNo, TrackableFormatID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a String, not a Boolean, so callers must read the service's text rather than test a
    ''' flag; the proxy passes it through unchanged.
    ''' </summary>
    Public Function IsTrackableNumberExist(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.IsTrackableNumberExist
        Return MyBase.Channel.IsTrackableNumberExist(sTrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task of String counterpart of the existence check.
    ''' </summary>
    Public Function IsTrackableNumberExistAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.IsTrackableNumberExistAsync
        Return MyBase.Channel.IsTrackableNumberExistAsync(sTrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DataSet-based validation for a file import: the whole DataSet is sent and a DataSet comes
    ''' back.
    ''' </summary>
    Public Function TrackableNumberValidationForGRNFileImport(ByVal dstrackableDetails As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRNFileImport
        Return MyBase.Channel.TrackableNumberValidationForGRNFileImport(dstrackableDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the DataSet-based import validation.
    ''' </summary>
    Public Function TrackableNumberValidationForGRNFileImportAsync(ByVal dstrackableDetails As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRNFileImportAsync
        Return MyBase.Channel.TrackableNumberValidationForGRNFileImportAsync(dstrackableDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Byte-array variant of the import validation, using wrapped messages whose type names end in
    ''' 01 and 011. It is kept distinct from the DataSet variant above by the trailing 1 in the
    ''' member name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableNumberValidationForGRNFileImport1(ByVal request As EmailReaderService.ws.TrackableNumberValidationForGRNFileImport01) As EmailReaderService.ws.TrackableNumberValidationForGRNFileImport011 Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRNFileImport1
        Return MyBase.Channel.TrackableNumberValidationForGRNFileImport1(request)
    End Function
    
    ''' <summary>
    ''' Sends the import data as a byte array and returns the result byte array, so callers of this
    ''' variant work with raw bytes rather than a DataSet.
    ''' </summary>
    Public Function TrackableNumberValidationForGRNFileImport1(ByVal Byds() As Byte, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.TrackableNumberValidationForGRNFileImport01 = New EmailReaderService.ws.TrackableNumberValidationForGRNFileImport01()
        inValue.Byds = Byds
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch sends the request through the message-contract overload above.
        Dim retVal As EmailReaderService.ws.TrackableNumberValidationForGRNFileImport011 = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableNumberValidationForGRNFileImport1(inValue)
        ' The result field carries the 01 suffix of the request type, not the member name.
        Return retVal.TrackableNumberValidationForGRNFileImport01Result
    End Function
    
    ''' <summary>
    ''' Asynchronous request form of the byte-array validation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableNumberValidationForGRNFileImport1Async(ByVal request As EmailReaderService.ws.TrackableNumberValidationForGRNFileImport01) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableNumberValidationForGRNFileImport011) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRNFileImport1Async
        Return MyBase.Channel.TrackableNumberValidationForGRNFileImport1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the 011 response message; the byte array is read from
    ''' TrackableNumberValidationForGRNFileImport01Result after awaiting.
    ''' </summary>
    Public Function TrackableNumberValidationForGRNFileImport1Async(ByVal Byds() As Byte, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableNumberValidationForGRNFileImport011)
        Dim inValue As EmailReaderService.ws.TrackableNumberValidationForGRNFileImport01 = New EmailReaderService.ws.TrackableNumberValidationForGRNFileImport01()
        inValue.Byds = Byds
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableNumberValidationForGRNFileImport1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Message-contract form of the validate-and-save import. The response carries both the result
    ''' bytes and an updated strErrorString.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableNumberValidationForGRNFileImportWithSave(ByVal request As EmailReaderService.ws.TrackableNumberValidationForGRNFileImportWithSaveRequest) As EmailReaderService.ws.TrackableNumberValidationForGRNFileImportWithSaveResponse Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRNFileImportWithSave
        Return MyBase.Channel.TrackableNumberValidationForGRNFileImportWithSave(request)
    End Function
    
    ''' <summary>
    ''' strErrorString is ByRef and travels both ways: the caller's current text is sent in the
    ''' request, and after a successful call the caller's variable is overwritten with the
    ''' response's value. If the channel call throws, the overwrite never runs and the variable
    ''' keeps what the caller passed in.
    ''' </summary>
    Public Function TrackableNumberValidationForGRNFileImportWithSave(ByVal Byds() As Byte, ByVal EmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal workSatationID As Integer, ByVal TaxRate As Integer, ByVal TaxGroupID As Integer, ByVal TaxCode As String, ByVal SecondGenTrackableAllow As Boolean, ByVal OverReceive As Boolean, ByVal PurchesOrderID As Integer, ByRef strErrorString As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.TrackableNumberValidationForGRNFileImportWithSaveRequest = New EmailReaderService.ws.TrackableNumberValidationForGRNFileImportWithSaveRequest()
        inValue.Byds = Byds
        inValue.EmployeeID = EmployeeID
        inValue.LogedInSiteID = LogedInSiteID
        inValue.workSatationID = workSatationID
        inValue.TaxRate = TaxRate
        inValue.TaxGroupID = TaxGroupID
        inValue.TaxCode = TaxCode
        inValue.SecondGenTrackableAllow = SecondGenTrackableAllow
        inValue.OverReceive = OverReceive
        inValue.PurchesOrderID = PurchesOrderID
        ' The caller's current error text is sent to the service as part of the request, not just
        ' received from it.
        inValue.strErrorString = strErrorString
        inValue.strDealerCode = strDealerCode
        ' Dispatched through the interface so the request-form overload makes the only channel
        ' call.
        Dim retVal As EmailReaderService.ws.TrackableNumberValidationForGRNFileImportWithSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableNumberValidationForGRNFileImportWithSave(inValue)
        ' Runs only after the call returns. For example, if the caller passes an empty string and
        ' the service replies with a message, the caller's variable holds that message once this
        ' line runs.
        strErrorString = retVal.strErrorString
        ' The result bytes are returned separately from the error text, so callers must check
        ' both.
        Return retVal.TrackableNumberValidationForGRNFileImportWithSaveResult
    End Function
    
    ''' <summary>
    ''' Only the request form exists for the asynchronous validate-and-save, and it has no Advanced
    ''' browsable attribute. Callers build the request themselves and, after awaiting, read
    ''' strErrorString from the response, because a Task-returning call cannot hand a value back
    ''' through a ByRef argument.
    ''' </summary>
    Public Function TrackableNumberValidationForGRNFileImportWithSaveAsync(ByVal request As EmailReaderService.ws.TrackableNumberValidationForGRNFileImportWithSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableNumberValidationForGRNFileImportWithSaveResponse) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRNFileImportWithSaveAsync
        Return MyBase.Channel.TrackableNumberValidationForGRNFileImportWithSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' Validates a single number string and returns the service's String reply unchanged.
    ''' </summary>
    Public Function TrackableNumberValidationForGRN(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRN
        Return MyBase.Channel.TrackableNumberValidationForGRN(sTrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task of String counterpart of the single-number validation.
    ''' </summary>
    Public Function TrackableNumberValidationForGRNAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.TrackableNumberValidationForGRNAsync
        Return MyBase.Channel.TrackableNumberValidationForGRNAsync(sTrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists trackable numbers for a sale order and one of its detail lines.
    ''' </summary>
    Public Function ListTrackableNumberForSaleOrder(ByVal SaleOrderID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListTrackableNumberForSaleOrder
        Return MyBase.Channel.ListTrackableNumberForSaleOrder(SaleOrderID, SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the sale-order number list.
    ''' </summary>
    Public Function ListTrackableNumberForSaleOrderAsync(ByVal SaleOrderID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListTrackableNumberForSaleOrderAsync
        Return MyBase.Channel.ListTrackableNumberForSaleOrderAsync(SaleOrderID, SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Seven filters forwarded positionally. DepartmentID, ProductCategoryID and ServiceProviderID
    ''' are adjacent Integers, so their order at the call site matters.
    ''' </summary>
    Public Function UpfrontSubsidyClaimReportList(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UpfrontSubsidyClaimReportList
        Return MyBase.Channel.UpfrontSubsidyClaimReportList(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the subsidy claim list.
    ''' </summary>
    Public Function UpfrontSubsidyClaimReportListAsync(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UpfrontSubsidyClaimReportListAsync
        Return MyBase.Channel.UpfrontSubsidyClaimReportListAsync(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes exactly the same filters as UpfrontSubsidyClaimReportList but returns a Boolean;
    ''' callers can pass the same values to list and then update.
    ''' </summary>
    Public Function UpfrontSubsidyClaimReportUpdate(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.UpfrontSubsidyClaimReportUpdate
        Return MyBase.Channel.UpfrontSubsidyClaimReportUpdate(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the subsidy claim update.
    ''' </summary>
    Public Function UpfrontSubsidyClaimReportUpdateAsync(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.UpfrontSubsidyClaimReportUpdateAsync
        Return MyBase.Channel.UpfrontSubsidyClaimReportUpdateAsync(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Object, so the value's runtime type is whatever the deserializer produces, and
    ''' callers must cast or test it before use.
    ''' </summary>
    Public Function SiteNumberSeriesUpdate(ByVal WorkstationID As Integer, ByVal WorkstationReference As String, ByVal SiteID As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.SiteNumberSeriesUpdate
        Return MyBase.Channel.SiteNumberSeriesUpdate(WorkstationID, WorkstationReference, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task of Object counterpart. The same casting rule applies to the awaited value.
    ''' </summary>
    Public Function SiteNumberSeriesUpdateAsync(ByVal WorkstationID As Integer, ByVal WorkstationReference As String, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.SiteNumberSeriesUpdateAsync
        Return MyBase.Channel.SiteNumberSeriesUpdateAsync(WorkstationID, WorkstationReference, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the next reference as a String for a site, workstation and object type. The proxy
    ''' does no caching, so each call asks the service again.
    ''' </summary>
    Public Function GetNextReference(ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.GetNextReference
        Return MyBase.Channel.GetNextReference(SiteID, WorkstationID, ObjectTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of GetNextReference.
    ''' </summary>
    Public Function GetNextReferenceAsync(ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.GetNextReferenceAsync
        Return MyBase.Channel.GetNextReferenceAsync(SiteID, WorkstationID, ObjectTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Despatch list for reporting, keyed by despatch id only.
    ''' </summary>
    Public Function RptDespatchList(ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RptDespatchList
        Return MyBase.Channel.RptDespatchList(DespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the report despatch list.
    ''' </summary>
    Public Function RptDespatchListAsync(ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RptDespatchListAsync
        Return MyBase.Channel.RptDespatchListAsync(DespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Despatch id, detail id and despatch type are all Integers and are forwarded positionally.
    ''' </summary>
    Public Function DespatchList(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchList
        Return MyBase.Channel.DespatchList(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of DespatchList.
    ''' </summary>
    Public Function DespatchListAsync(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchListAsync
        Return MyBase.Channel.DespatchListAsync(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the lookup DataSet.
    ''' </summary>
    Public Function DespatchLookupList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchLookupList
        Return MyBase.Channel.DespatchLookupList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the despatch lookup list.
    ''' </summary>
    Public Function DespatchLookupListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchLookupListAsync
        Return MyBase.Channel.DespatchLookupListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract form of the supplier despatch lookup. Unlike DespatchLookupList, its
    ''' request carries a cCalritroAuthentication object alongside the dealer code.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierDespatchLookupList(ByVal request As EmailReaderService.ws.SupplierDespatchLookupListRequest) As EmailReaderService.ws.SupplierDespatchLookupListResponse Implements EmailReaderService.ws.wsMainSoap.SupplierDespatchLookupList
        Return MyBase.Channel.SupplierDespatchLookupList(request)
    End Function
    
    ''' <summary>
    ''' Places the cCalritroAuthentication object and the dealer code into the request and returns
    ''' the result bytes. The object is passed along as given, with no checks on this side.
    ''' </summary>
    Public Function SupplierDespatchLookupList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SupplierDespatchLookupListRequest = New EmailReaderService.ws.SupplierDespatchLookupListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch reaches the request-form overload, which makes the channel call.
        Dim retVal As EmailReaderService.ws.SupplierDespatchLookupListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SupplierDespatchLookupList(inValue)
        ' Only SupplierDespatchLookupListResult is handed back; the rest of the response message
        ' is dropped.
        Return retVal.SupplierDespatchLookupListResult
    End Function
    
    ''' <summary>
    ''' Asynchronous request form: callers build the request and read
    ''' SupplierDespatchLookupListResult from the awaited response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierDespatchLookupListAsync(ByVal request As EmailReaderService.ws.SupplierDespatchLookupListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierDespatchLookupListResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierDespatchLookupListAsync
        Return MyBase.Channel.SupplierDespatchLookupListAsync(request)
    End Function
End Class
