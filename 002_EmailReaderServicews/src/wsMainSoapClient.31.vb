' Forwards purchase-order, despatch, stock-history, stock-discrepancy and blind stock-take
' requests to a SOAP service through the WCF channel that the ClientBase base class holds. Most
' members are one-line pass-throughs: they hand their arguments to MyBase.Channel unchanged and
' return whatever comes back, usually a DataSet or a Task wrapping one. A few operations use
' request and response message objects instead. For those, an overload that takes loose parameters
' fills a new request object, sends it back through this class's own wsMainSoap implementation,
' and reads the single result field. Every operation has an Async twin with the same arguments,
' and strDealerCode is passed on every call.
Option Strict Off
Option Explicit On


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Caller-friendly overload that hides the message-contract types. It packs all fourteen search
    ''' criteria into a request object and hands back only the byte array from the response. It
    ''' carries no Implements clause, so code that holds only a wsMainSoap reference cannot reach
    ''' it.
    ''' </summary>
    Public Function PurchaseOrderDetailProductSearchByte(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String) As Byte()
        ' A new request object is built on every call and never reused, so concurrent calls
        ' through this overload do not share request state.
        Dim inValue As EmailReaderService.ws.PurchaseOrderDetailProductSearchByteRequest = New EmailReaderService.ws.PurchaseOrderDetailProductSearchByteRequest
        ' The assignments below copy each argument into the field of the same name. A maintainer
        ' adding a criterion must set it here and in the Async overload, or one path will silently
        ' send a default value.
        inValue.PurchaseOrderID = PurchaseOrderID
        inValue.IssueSiteID = IssueSiteID
        inValue.InvoiceSiteID = InvoiceSiteID
        inValue.DeliverySiteID = DeliverySiteID
        inValue.SupplierID = SupplierID
        inValue.Name = Name
        inValue.ProductCode = ProductCode
        inValue.BarCode = BarCode
        inValue.ProductCategoryID = ProductCategoryID
        inValue.ChannelIDs = ChannelIDs
        inValue.ProductDepartmentID = ProductDepartmentID
        inValue.SupplierProductCode = SupplierProductCode
        inValue.SearchType = SearchType
        inValue.strDealerCode = strDealerCode
        ' Casting Me to the interface sends the call to whichever member implements
        ' wsMainSoap.PurchaseOrderDetailProductSearchByte, which is the request-object form. This
        ' overload therefore does not call itself.
        Dim retVal As EmailReaderService.ws.PurchaseOrderDetailProductSearchByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderDetailProductSearchByte(inValue)
        ' Only the result field leaves this method. If the response carries no result, the caller
        ' receives Nothing and must check for it before reading the bytes.
        Return retVal.PurchaseOrderDetailProductSearchByteResult
    End Function
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this member from IntelliSense under default settings,
    ''' which steers callers toward the loose-parameter overloads.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderDetailProductSearchByteAsync(ByVal request As EmailReaderService.ws.PurchaseOrderDetailProductSearchByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PurchaseOrderDetailProductSearchByteResponse) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderDetailProductSearchByteAsync
        ' Passes the request message straight to the channel. The returned Task completes with the
        ' whole response message, not just the byte array.
        Return MyBase.Channel.PurchaseOrderDetailProductSearchByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload but does not unwrap anything. The
    ''' awaiting caller gets the full response and must read
    ''' PurchaseOrderDetailProductSearchByteResult itself.
    ''' </summary>
    Public Function PurchaseOrderDetailProductSearchByteAsync(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PurchaseOrderDetailProductSearchByteResponse)
        ' These field assignments mirror the synchronous overload one for one, and the two lists
        ' must be kept in step when the request contract changes.
        Dim inValue As EmailReaderService.ws.PurchaseOrderDetailProductSearchByteRequest = New EmailReaderService.ws.PurchaseOrderDetailProductSearchByteRequest
        inValue.PurchaseOrderID = PurchaseOrderID
        inValue.IssueSiteID = IssueSiteID
        inValue.InvoiceSiteID = InvoiceSiteID
        inValue.DeliverySiteID = DeliverySiteID
        inValue.SupplierID = SupplierID
        inValue.Name = Name
        inValue.ProductCode = ProductCode
        inValue.BarCode = BarCode
        inValue.ProductCategoryID = ProductCategoryID
        inValue.ChannelIDs = ChannelIDs
        inValue.ProductDepartmentID = ProductDepartmentID
        inValue.SupplierProductCode = SupplierProductCode
        inValue.SearchType = SearchType
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface so that the request-object Async implementation above
        ' performs the actual channel call. Nothing is awaited here, so the caller owns the Task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderDetailProductSearchByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This operation needs no message object, so the nine filters reach the channel exactly as
    ''' given. Date is a value type here, so an unset date is sent as the default Date value rather
    ''' than as Nothing.
    ''' </summary>
    Public Function ListPurchaseOrderReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal intStatus As Integer, ByVal intSite As Integer, ByVal intSupplier As Integer, ByVal intCategory As Integer, ByVal strProductName As String, ByVal intWithTrackable As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListPurchaseOrderReport
        ' No validation happens on the client. A FromDate later than ToDate, or a zero ID, is sent
        ' as is, and the service decides what it returns.
        Return MyBase.Channel.ListPurchaseOrderReport(FromDate, ToDate, intStatus, intSite, intSupplier, intCategory, strProductName, intWithTrackable, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of ListPurchaseOrderReport with the same argument order. The returned Task
    ''' yields the DataSet once the reply arrives.
    ''' </summary>
    Public Function ListPurchaseOrderReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal intStatus As Integer, ByVal intSite As Integer, ByVal intSupplier As Integer, ByVal intCategory As Integer, ByVal strProductName As String, ByVal intWithTrackable As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListPurchaseOrderReportAsync
        Return MyBase.Channel.ListPurchaseOrderReportAsync(FromDate, ToDate, intStatus, intSite, intSupplier, intCategory, strProductName, intWithTrackable, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up data keyed on product and employee through a plain pass-through. Zero or negative
    ''' IDs reach the service unchanged.
    ''' </summary>
    Public Function PurchaseOrderDetailsForManualAllocation(ByVal ProductID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderDetailsForManualAllocation
        Return MyBase.Channel.PurchaseOrderDetailsForManualAllocation(ProductID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same call as PurchaseOrderDetailsForManualAllocation, but it returns a Task(Of DataSet)
    ''' instead of blocking for the reply.
    ''' </summary>
    Public Function PurchaseOrderDetailsForManualAllocationAsync(ByVal ProductID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderDetailsForManualAllocationAsync
        Return MyBase.Channel.PurchaseOrderDetailsForManualAllocationAsync(ProductID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden from IntelliSense by default. This is the request-message form that the interface
    ''' maps to, and the loose-parameter overload below funnels into it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchPendingReservedPOListByte(ByVal request As EmailReaderService.ws.DespatchPendingReservedPOListByteRequest) As EmailReaderService.ws.DespatchPendingReservedPOListByteResponse Implements EmailReaderService.ws.wsMainSoap.DespatchPendingReservedPOListByte
        ' Sends the message object over the channel and returns the response object intact.
        ' Unwrapping is left to the caller or to the overload below.
        Return MyBase.Channel.DespatchPendingReservedPOListByte(request)
    End Function
    
    ''' <summary>
    ''' Accepts the eight despatch filters separately and returns only the byte array. This spares
    ''' callers from building DespatchPendingReservedPOListByteRequest themselves.
    ''' </summary>
    Public Function DespatchPendingReservedPOListByte(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        ' A fresh request is created for each call. Every field below must be assigned, or the
        ' service receives that field's default value.
        Dim inValue As EmailReaderService.ws.DespatchPendingReservedPOListByteRequest = New EmailReaderService.ws.DespatchPendingReservedPOListByteRequest
        inValue.POReference = POReference
        inValue.SupplierID = SupplierID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.StatusID = StatusID
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        ' The interface cast routes the call to the request-object overload above rather than back
        ' into this method, since both share the name.
        Dim retVal As EmailReaderService.ws.DespatchPendingReservedPOListByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchPendingReservedPOListByte(inValue)
        ' Unwraps the single result field. A response without a result gives the caller Nothing.
        Return retVal.DespatchPendingReservedPOListByteResult
    End Function
    
    ''' <summary>
    ''' Advanced-only asynchronous form of the despatch byte query, taking and returning the message
    ''' objects.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchPendingReservedPOListByteAsync(ByVal request As EmailReaderService.ws.DespatchPendingReservedPOListByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchPendingReservedPOListByteResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchPendingReservedPOListByteAsync
        ' Returns the channel's Task directly. Completion, faults and cancellation all come from
        ' the channel call.
        Return MyBase.Channel.DespatchPendingReservedPOListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Loose-parameter asynchronous overload. Unlike the synchronous one, it returns the whole
    ''' response message inside the Task.
    ''' </summary>
    Public Function DespatchPendingReservedPOListByteAsync(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchPendingReservedPOListByteResponse)
        ' Field assignments match the synchronous overload above one for one.
        Dim inValue As EmailReaderService.ws.DespatchPendingReservedPOListByteRequest = New EmailReaderService.ws.DespatchPendingReservedPOListByteRequest
        inValue.POReference = POReference
        inValue.SupplierID = SupplierID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.StatusID = StatusID
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the Advanced asynchronous overload, which makes the
        ' single channel call.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DespatchPendingReservedPOListByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' DataSet variant of the same despatch query with the same eight criteria in the same order.
    ''' It returns structured tables instead of a byte array and needs no message object.
    ''' </summary>
    Public Function DespatchPendingReservedPOList(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchPendingReservedPOList
        ' Argument order must match the wsMainSoap contract exactly. Swapping FromDate and ToDate
        ' would still compile because both are Date.
        Return MyBase.Channel.DespatchPendingReservedPOList(POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous DataSet variant, a direct pass-through of the same eight arguments.
    ''' </summary>
    Public Function DespatchPendingReservedPOListAsync(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchPendingReservedPOListAsync
        Return MyBase.Channel.DespatchPendingReservedPOListAsync(POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' POIDs goes to the service as an array. An empty array or Nothing is not checked here and is
    ''' forwarded unchanged, and only the service's Boolean reply reports the outcome.
    ''' </summary>
    Public Function ReverseReservedPO(ByVal POIDs() As Integer, ByVal ReverseType As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ReverseReservedPO
        Return MyBase.Channel.ReverseReservedPO(POIDs, ReverseType, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous reversal. The Task's Boolean is the service's answer, so callers must inspect
    ''' it rather than treat completion as success.
    ''' </summary>
    Public Function ReverseReservedPOAsync(ByVal POIDs() As Integer, ByVal ReverseType As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ReverseReservedPOAsync
        Return MyBase.Channel.ReverseReservedPOAsync(POIDs, ReverseType, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ProductIDs, SiteIDs, ChannelIDs and ProductcategoryIDs are plain strings. Nothing here
    ''' parses or checks their format, so the service alone decides how to read them.
    ''' </summary>
    Public Function GlobalPurchaseOrderDetailList(ByVal ProductIDs As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal ProductcategoryIDs As String, ByVal dtOrderDate As Date, ByVal bBackOrdered As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderDetailList
        ' dtOrderDate and bBackOrdered are value types and always carry a value. There is no way
        ' to send "not set" through this overload.
        Return MyBase.Channel.GlobalPurchaseOrderDetailList(ProductIDs, SiteIDs, ChannelIDs, ProductcategoryIDs, dtOrderDate, bBackOrdered, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of GlobalPurchaseOrderDetailList with the same seven arguments.
    ''' </summary>
    Public Function GlobalPurchaseOrderDetailListAsync(ByVal ProductIDs As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal ProductcategoryIDs As String, ByVal dtOrderDate As Date, ByVal bBackOrdered As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderDetailListAsync
        Return MyBase.Channel.GlobalPurchaseOrderDetailListAsync(ProductIDs, SiteIDs, ChannelIDs, ProductcategoryIDs, dtOrderDate, bBackOrdered, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Variant keyed on sale-order IDs, passed as strings alongside product and category ID
    ''' strings. All of them are forwarded without parsing.
    ''' </summary>
    Public Function GlobalPurchaseOrderDetailListForSO(ByVal sProductIDs As String, ByVal sProductcategoryIDs As String, ByVal sSaleOrderIDs As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderDetailListForSO
        Return MyBase.Channel.GlobalPurchaseOrderDetailListForSO(sProductIDs, sProductcategoryIDs, sSaleOrderIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of GlobalPurchaseOrderDetailListForSO.
    ''' </summary>
    Public Function GlobalPurchaseOrderDetailListForSOAsync(ByVal sProductIDs As String, ByVal sProductcategoryIDs As String, ByVal sSaleOrderIDs As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderDetailListForSOAsync
        Return MyBase.Channel.GlobalPurchaseOrderDetailListForSOAsync(sProductIDs, sProductcategoryIDs, sSaleOrderIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by a single barcode string plus site and channel ID strings and an order date.
    ''' </summary>
    Public Function GlobalPurchaseOrderScanItemDetailList(ByVal ProductBarCode As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal dtOrderDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderScanItemDetailList
        Return MyBase.Channel.GlobalPurchaseOrderScanItemDetailList(ProductBarCode, SiteIDs, ChannelIDs, dtOrderDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a Task(Of DataSet) for the barcode lookup instead of waiting on the reply.
    ''' </summary>
    Public Function GlobalPurchaseOrderScanItemDetailListAsync(ByVal ProductBarCode As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal dtOrderDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderScanItemDetailListAsync
        Return MyBase.Channel.GlobalPurchaseOrderScanItemDetailListAsync(ProductBarCode, SiteIDs, ChannelIDs, dtOrderDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The member name is spelled as the contract defines it, and renaming it would break the
    ''' Implements mapping. It sends a DataSet plus a workstation ID and returns the DataSet the
    ''' service replies with.
    ''' </summary>
    Public Function GlobalPurchaseOrderpdate(ByVal dsGlobalPo As System.Data.DataSet, ByVal iWorkStationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderpdate
        ' The caller's DataSet goes to the channel for serialization. Changes the service makes
        ' come back only through the returned DataSet, not through dsGlobalPo.
        Return MyBase.Channel.GlobalPurchaseOrderpdate(dsGlobalPo, iWorkStationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous update call. Any result the service sends back is available only when the Task
    ''' completes.
    ''' </summary>
    Public Function GlobalPurchaseOrderpdateAsync(ByVal dsGlobalPo As System.Data.DataSet, ByVal iWorkStationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GlobalPurchaseOrderpdateAsync
        Return MyBase.Channel.GlobalPurchaseOrderpdateAsync(dsGlobalPo, iWorkStationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Location search keyed on site and product.
    ''' </summary>
    Public Function StockInventoryLocationSearch(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockInventoryLocationSearch
        Return MyBase.Channel.StockInventoryLocationSearch(SiteID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous location search, a direct channel pass-through.
    ''' </summary>
    Public Function StockInventoryLocationSearchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockInventoryLocationSearchAsync
        Return MyBase.Channel.StockInventoryLocationSearchAsync(SiteID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The fourteen arguments follow the contract's order, which puts strDealerCode in the middle
    ''' rather than last. A reordering here would compile whenever the swapped types match, so take
    ''' care when editing.
    ''' </summary>
    Public Function StockHistoryReport(ByVal SupplierID As Integer, ByVal Category As Integer, ByVal Department As Integer, ByVal SupplierProductCode As String, ByVal ProductCode As String, ByVal ProductName As String, ByVal CurrentStatus As Integer, ByVal SiteId As Integer, ByVal strDealerCode As String, ByVal EmployeeID As Integer, ByVal ReceivedDatefrom As Date, ByVal ReceivedDateto As Date, ByVal solddatefrom As Date, ByVal solddateTo As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockHistoryReport
        ' The four Date filters cover received and sold ranges. Each must be supplied because Date
        ' cannot be Nothing.
        Return MyBase.Channel.StockHistoryReport(SupplierID, Category, Department, SupplierProductCode, ProductCode, ProductName, CurrentStatus, SiteId, strDealerCode, EmployeeID, ReceivedDatefrom, ReceivedDateto, solddatefrom, solddateTo)
    End Function
    
    ''' <summary>
    ''' Asynchronous stock history report, with the argument order identical to the synchronous
    ''' form.
    ''' </summary>
    Public Function StockHistoryReportAsync(ByVal SupplierID As Integer, ByVal Category As Integer, ByVal Department As Integer, ByVal SupplierProductCode As String, ByVal ProductCode As String, ByVal ProductName As String, ByVal CurrentStatus As Integer, ByVal SiteId As Integer, ByVal strDealerCode As String, ByVal EmployeeID As Integer, ByVal ReceivedDatefrom As Date, ByVal ReceivedDateto As Date, ByVal solddatefrom As Date, ByVal solddateTo As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockHistoryReportAsync
        Return MyBase.Channel.StockHistoryReportAsync(SupplierID, Category, Department, SupplierProductCode, ProductCode, ProductName, CurrentStatus, SiteId, strDealerCode, EmployeeID, ReceivedDatefrom, ReceivedDateto, solddatefrom, solddateTo)
    End Function
    
    ''' <summary>
    ''' Movement history for one trackable item.
    ''' </summary>
    Public Function HistoryOfMovement(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HistoryOfMovement
        Return MyBase.Channel.HistoryOfMovement(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous movement history.
    ''' </summary>
    Public Function HistoryOfMovementAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HistoryOfMovementAsync
        Return MyBase.Channel.HistoryOfMovementAsync(TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Stock movement for one product across a date range, filtered by an object type ID that the
    ''' service interprets.
    ''' </summary>
    Public Function StockMovement(ByVal ProductID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockMovement
        Return MyBase.Channel.StockMovement(ProductID, FromDate, ToDate, ObjectTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of StockMovement.
    ''' </summary>
    Public Function StockMovementAsync(ByVal ProductID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockMovementAsync
        Return MyBase.Channel.StockMovementAsync(ProductID, FromDate, ToDate, ObjectTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches the details of one movement identified by audit ID, movement type and trackable
    ''' item.
    ''' </summary>
    Public Function MovementDetails(ByVal InventoryAuditID As Integer, ByVal MovementType As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MovementDetails
        Return MyBase.Channel.MovementDetails(InventoryAuditID, MovementType, TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous movement details.
    ''' </summary>
    Public Function MovementDetailsAsync(ByVal InventoryAuditID As Integer, ByVal MovementType As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MovementDetailsAsync
        Return MyBase.Channel.MovementDetailsAsync(InventoryAuditID, MovementType, TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same three-ID shape as MovementDetails, but with SiteID in the second slot. Mixing up the
    ''' two methods still compiles because all the arguments are Integer.
    ''' </summary>
    Public Function NextMovement(ByVal InventoryAuditID As Integer, ByVal SiteID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NextMovement
        Return MyBase.Channel.NextMovement(InventoryAuditID, SiteID, TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of NextMovement.
    ''' </summary>
    Public Function NextMovementAsync(ByVal InventoryAuditID As Integer, ByVal SiteID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NextMovementAsync
        Return MyBase.Channel.NextMovementAsync(InventoryAuditID, SiteID, TrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Resolved-discrepancy list for one ID.
    ''' </summary>
    Public Function DiscrepancyResolvedList(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedList
        Return MyBase.Channel.DiscrepancyResolvedList(DiscrepancyResolvedID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of DiscrepancyResolvedList.
    ''' </summary>
    Public Function DiscrepancyResolvedListAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedListAsync
        Return MyBase.Channel.DiscrepancyResolvedListAsync(DiscrepancyResolvedID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Detail rows for one resolved discrepancy.
    ''' </summary>
    Public Function DiscrepancyResolvedDetailList(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedDetailList
        Return MyBase.Channel.DiscrepancyResolvedDetailList(DiscrepancyResolvedID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous detail rows.
    ''' </summary>
    Public Function DiscrepancyResolvedDetailListAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedDetailListAsync
        Return MyBase.Channel.DiscrepancyResolvedDetailListAsync(DiscrepancyResolvedID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves a header and a detail DataSet in one call. Whether both are written together is
    ''' decided by the service, since the client makes a single request.
    ''' </summary>
    Public Function DiscrepancyResolveSave(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveSave
        Return MyBase.Channel.DiscrepancyResolveSave(dsHeader, dsDetail, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous save. Completion means only that a reply arrived, and the returned DataSet
    ''' carries the service's result.
    ''' </summary>
    Public Function DiscrepancyResolveSaveAsync(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveSaveAsync
        Return MyBase.Channel.DiscrepancyResolveSaveAsync(dsHeader, dsDetail, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Stock-discrepancy list for one ID.
    ''' </summary>
    Public Function StockDiscrepancyList(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyList
        Return MyBase.Channel.StockDiscrepancyList(StockDiscrepancyID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous stock-discrepancy list.
    ''' </summary>
    Public Function StockDiscrepancyListAsync(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyListAsync
        Return MyBase.Channel.StockDiscrepancyListAsync(StockDiscrepancyID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Broader resolved-discrepancy search that filters by site, location, product, stock take and
    ''' date range in addition to the ID.
    ''' </summary>
    Public Function DiscrepancyResolvedListInfo(ByVal DiscrepancyResolvedID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedListInfo
        Return MyBase.Channel.DiscrepancyResolvedListInfo(DiscrepancyResolvedID, SiteID, LocationID, ProductID, StockTakeID, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the filtered resolved-discrepancy search.
    ''' </summary>
    Public Function DiscrepancyResolvedListInfoAsync(ByVal DiscrepancyResolvedID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedListInfoAsync
        Return MyBase.Channel.DiscrepancyResolvedListInfoAsync(DiscrepancyResolvedID, SiteID, LocationID, ProductID, StockTakeID, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Detail rows for a resolved discrepancy through the "Info" operation, which is a separate
    ''' contract member from DiscrepancyResolvedDetailList.
    ''' </summary>
    Public Function DiscrepancyResolvedDetailListInfo(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedDetailListInfo
        Return MyBase.Channel.DiscrepancyResolvedDetailListInfo(DiscrepancyResolvedID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of DiscrepancyResolvedDetailListInfo.
    ''' </summary>
    Public Function DiscrepancyResolvedDetailListInfoAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolvedDetailListInfoAsync
        Return MyBase.Channel.DiscrepancyResolvedDetailListInfoAsync(DiscrepancyResolvedID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten-argument search that adds IsResolved and ContainerID to the site, location, product,
    ''' stock take and date filters.
    ''' </summary>
    Public Function StockDiscrepancyListInfo(ByVal StockDiscrepancyID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal IsResolved As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyListInfo
        Return MyBase.Channel.StockDiscrepancyListInfo(StockDiscrepancyID, SiteID, LocationID, ProductID, StockTakeID, IsResolved, FromDate, ToDate, ContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous stock-discrepancy search with the same ten arguments in the same order.
    ''' </summary>
    Public Function StockDiscrepancyListInfoAsync(ByVal StockDiscrepancyID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal IsResolved As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ContainerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyListInfoAsync
        Return MyBase.Channel.StockDiscrepancyListInfoAsync(StockDiscrepancyID, SiteID, LocationID, ProductID, StockTakeID, IsResolved, FromDate, ToDate, ContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Stock-discrepancy detail rows for one ID.
    ''' </summary>
    Public Function StockDiscrepancyDetailList(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyDetailList
        Return MyBase.Channel.StockDiscrepancyDetailList(StockDiscrepancyID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous detail rows.
    ''' </summary>
    Public Function StockDiscrepancyDetailListAsync(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyDetailListAsync
        Return MyBase.Channel.StockDiscrepancyDetailListAsync(StockDiscrepancyID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Detail rows for one discrepancy, additionally filtered by the IsResolved flag.
    ''' </summary>
    Public Function StockDiscrepancyDetailListInfo(ByVal StockDiscrepancyID As Integer, ByVal IsResolved As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyDetailListInfo
        Return MyBase.Channel.StockDiscrepancyDetailListInfo(StockDiscrepancyID, IsResolved, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous filtered detail rows.
    ''' </summary>
    Public Function StockDiscrepancyDetailListInfoAsync(ByVal StockDiscrepancyID As Integer, ByVal IsResolved As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancyDetailListInfoAsync
        Return MyBase.Channel.StockDiscrepancyDetailListInfoAsync(StockDiscrepancyID, IsResolved, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves a discrepancy header and its details in a single request.
    ''' </summary>
    Public Function StockDiscrepancySave(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancySave
        Return MyBase.Channel.StockDiscrepancySave(dsHeader, dsDetail, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous discrepancy save.
    ''' </summary>
    Public Function StockDiscrepancySaveAsync(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockDiscrepancySaveAsync
        Return MyBase.Channel.StockDiscrepancySaveAsync(dsHeader, dsDetail, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends three DataSets in one request: items, numbers and inventory.
    ''' </summary>
    Public Function SaveTrackableItemsForDiscrepancy(ByVal DsItem As System.Data.DataSet, ByVal DsNumber As System.Data.DataSet, ByVal DsInventory As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveTrackableItemsForDiscrepancy
        Return MyBase.Channel.SaveTrackableItemsForDiscrepancy(DsItem, DsNumber, DsInventory, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of SaveTrackableItemsForDiscrepancy.
    ''' </summary>
    Public Function SaveTrackableItemsForDiscrepancyAsync(ByVal DsItem As System.Data.DataSet, ByVal DsNumber As System.Data.DataSet, ByVal DsInventory As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveTrackableItemsForDiscrepancyAsync
        Return MyBase.Channel.SaveTrackableItemsForDiscrepancyAsync(DsItem, DsNumber, DsInventory, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Resolve call taking the discrepancy and inventory DataSets.
    ''' </summary>
    Public Function DiscrepancyResolve(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolve
        Return MyBase.Channel.DiscrepancyResolve(dsDiscrepancy, dsInventory, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous resolve.
    ''' </summary>
    Public Function DiscrepancyResolveAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveAsync
        Return MyBase.Channel.DiscrepancyResolveAsync(dsDiscrepancy, dsInventory, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Extended resolve that also carries discrepancy detail and trackable-item DataSets, five
    ''' arguments in all.
    ''' </summary>
    Public Function DiscrepancyResolveWithTrackableItem(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveWithTrackableItem
        Return MyBase.Channel.DiscrepancyResolveWithTrackableItem(dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the extended resolve.
    ''' </summary>
    Public Function DiscrepancyResolveWithTrackableItemAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveWithTrackableItemAsync
        Return MyBase.Channel.DiscrepancyResolveWithTrackableItemAsync(dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract form of the resolve call in which the trackable items travel as a byte
    ''' array. The array is passed through as is, without any processing here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DiscrepancyResolveWithTrackableItemCompressed(ByVal request As EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedRequest) As EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedResponse Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveWithTrackableItemCompressed
        ' Passes the request object to the channel and returns the response object unopened.
        Return MyBase.Channel.DiscrepancyResolveWithTrackableItemCompressed(request)
    End Function
    
    ''' <summary>
    ''' Loose-parameter overload. bytTrackableItem replaces the trackable-item DataSet of the
    ''' uncompressed variant, and callers must supply the bytes in whatever form the service
    ''' expects.
    ''' </summary>
    Public Function DiscrepancyResolveWithTrackableItemCompressed(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal bytTrackableItem() As Byte, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request is created per call, and the five assignments below must stay in step with
        ' the Async overload.
        Dim inValue As EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedRequest = New EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedRequest
        inValue.dsDiscrepancy = dsDiscrepancy
        inValue.dsInventory = dsInventory
        inValue.dsDiscrepancyDtl = dsDiscrepancyDtl
        inValue.bytTrackableItem = bytTrackableItem
        inValue.strDealerCode = strDealerCode
        ' The interface cast selects the request-object implementation above instead of
        ' re-entering this overload.
        Dim retVal As EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DiscrepancyResolveWithTrackableItemCompressed(inValue)
        ' Returns the DataSet from the result field. If the response has no result, the caller
        ' gets Nothing.
        Return retVal.DiscrepancyResolveWithTrackableItemCompressedResult
    End Function
    
    ''' <summary>
    ''' Advanced-only asynchronous form that takes and returns the message objects.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DiscrepancyResolveWithTrackableItemCompressedAsync(ByVal request As EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedResponse) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveWithTrackableItemCompressedAsync
        Return MyBase.Channel.DiscrepancyResolveWithTrackableItemCompressedAsync(request)
    End Function
    
    ''' <summary>
    ''' Loose-parameter asynchronous overload. It hands back the whole response message, so the
    ''' caller reads DiscrepancyResolveWithTrackableItemCompressedResult after awaiting.
    ''' </summary>
    Public Function DiscrepancyResolveWithTrackableItemCompressedAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal bytTrackableItem() As Byte, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedResponse)
        Dim inValue As EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedRequest = New EmailReaderService.ws.DiscrepancyResolveWithTrackableItemCompressedRequest
        inValue.dsDiscrepancy = dsDiscrepancy
        inValue.dsInventory = dsInventory
        inValue.dsDiscrepancyDtl = dsDiscrepancyDtl
        inValue.bytTrackableItem = bytTrackableItem
        inValue.strDealerCode = strDealerCode
        ' Dispatches to the Advanced asynchronous overload above, which makes the channel call.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DiscrepancyResolveWithTrackableItemCompressedAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The request type is DiscrepancyResolveWithInventoryAudit and the response type has a "1"
    ''' suffix. The .NET member name and the message type names differ, so keep both when
    ''' regenerating or renaming.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DiscrepancyResolveWithTrackableItem1(ByVal request As EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit) As EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit1 Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveWithTrackableItem1
        ' Sends the inventory-audit request over the channel and returns the response object.
        Return MyBase.Channel.DiscrepancyResolveWithTrackableItem1(request)
    End Function
    
    ''' <summary>
    ''' Six-argument overload that adds dsInventoryAudit to the DataSets of the plain
    ''' resolve-with-trackable-item call. It returns only the unwrapped DataSet.
    ''' </summary>
    Public Function DiscrepancyResolveWithTrackableItem1(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
        ' The request is built fresh each time, with one field per argument.
        Dim inValue As EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit = New EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit
        inValue.dsDiscrepancy = dsDiscrepancy
        inValue.dsInventory = dsInventory
        inValue.dsInventoryAudit = dsInventoryAudit
        inValue.dsDiscrepancyDtl = dsDiscrepancyDtl
        inValue.dsTrackableItem = dsTrackableItem
        inValue.strDealerCode = strDealerCode
        ' The call goes through the interface so that it reaches the request-object
        ' DiscrepancyResolveWithTrackableItem1 implementation rather than this overload.
        Dim retVal As EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit1 = CType(Me,EmailReaderService.ws.wsMainSoap).DiscrepancyResolveWithTrackableItem1(inValue)
        ' The result field is named after the message, DiscrepancyResolveWithInventoryAuditResult,
        ' not after the method.
        Return retVal.DiscrepancyResolveWithInventoryAuditResult
    End Function
    
    ''' <summary>
    ''' Advanced-only asynchronous form of DiscrepancyResolveWithTrackableItem1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DiscrepancyResolveWithTrackableItem1Async(ByVal request As EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit1) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveWithTrackableItem1Async
        Return MyBase.Channel.DiscrepancyResolveWithTrackableItem1Async(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous loose-parameter overload. Its Task yields the full
    ''' DiscrepancyResolveWithInventoryAudit1 response, which the caller must unwrap.
    ''' </summary>
    Public Function DiscrepancyResolveWithTrackableItem1Async(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit1)
        Dim inValue As EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit = New EmailReaderService.ws.DiscrepancyResolveWithInventoryAudit
        inValue.dsDiscrepancy = dsDiscrepancy
        inValue.dsInventory = dsInventory
        inValue.dsInventoryAudit = dsInventoryAudit
        inValue.dsDiscrepancyDtl = dsDiscrepancyDtl
        inValue.dsTrackableItem = dsTrackableItem
        inValue.strDealerCode = strDealerCode
        ' Routes the new request through the interface to the Advanced asynchronous overload.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DiscrepancyResolveWithTrackableItem1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Loads stock-take data for one stock-take ID.
    ''' </summary>
    Public Function StockTakeListForBindStockTake(ByVal iStockTakeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTakeListForBindStockTake
        Return MyBase.Channel.StockTakeListForBindStockTake(iStockTakeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of StockTakeListForBindStockTake.
    ''' </summary>
    Public Function StockTakeListForBindStockTakeAsync(ByVal iStockTakeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTakeListForBindStockTakeAsync
        Return MyBase.Channel.StockTakeListForBindStockTakeAsync(iStockTakeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes for a blind stock take. Edits the service makes come back only
    ''' through the returned DataSet.
    ''' </summary>
    Public Function SaveBlindStockTake(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveBlindStockTake
        Return MyBase.Channel.SaveBlindStockTake(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous blind stock-take save.
    ''' </summary>
    Public Function SaveBlindStockTakeAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveBlindStockTakeAsync
        Return MyBase.Channel.SaveBlindStockTakeAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Blind stock-take search by site, date range, status and pending flag. The third parameter
    ''' name is used as it stands, and only its position matters on the channel.
    ''' </summary>
    Public Function BlindStockTakeSearch(ByVal iSiteID As Integer, ByVal StartDate As Date, ByVal EndSate As Date, ByVal iStockTakeStatusID As Integer, ByVal pendingTag As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BlindStockTakeSearch
        Return MyBase.Channel.BlindStockTakeSearch(iSiteID, StartDate, EndSate, iStockTakeStatusID, pendingTag, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous blind stock-take search with the same six arguments.
    ''' </summary>
    Public Function BlindStockTakeSearchAsync(ByVal iSiteID As Integer, ByVal StartDate As Date, ByVal EndSate As Date, ByVal iStockTakeStatusID As Integer, ByVal pendingTag As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BlindStockTakeSearchAsync
        Return MyBase.Channel.BlindStockTakeSearchAsync(iSiteID, StartDate, EndSate, iStockTakeStatusID, pendingTag, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Completes one stock take on behalf of the logged-in employee ID and returns the service's
    ''' DataSet.
    ''' </summary>
    Public Function CompleteBlindStockTake(ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompleteBlindStockTake
        Return MyBase.Channel.CompleteBlindStockTake(iStockTakeID, iLogedInEployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous completion. The stock take counts as completed only once the returned DataSet
    ''' reports it, not when the Task is created.
    ''' </summary>
    Public Function CompleteBlindStockTakeAsync(ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompleteBlindStockTakeAsync
        Return MyBase.Channel.CompleteBlindStockTakeAsync(iStockTakeID, iLogedInEployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Generates discrepancies from two ID lists passed as strings, non-trackable detail IDs and
    ''' trackable item IDs, for one stock take. The strings are forwarded without parsing.
    ''' </summary>
    Public Function GenerateDiscrepancies(ByVal sNontackableDetailIDs As String, ByVal sTrackableItemIDs As String, ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GenerateDiscrepancies
        Return MyBase.Channel.GenerateDiscrepancies(sNontackableDetailIDs, sTrackableItemIDs, iStockTakeID, iLogedInEployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of GenerateDiscrepancies, the last operation here. Like every Async member
    ''' in this class, it returns the channel's Task directly without awaiting it.
    ''' </summary>
    Public Function GenerateDiscrepanciesAsync(ByVal sNontackableDetailIDs As String, ByVal sTrackableItemIDs As String, ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GenerateDiscrepanciesAsync
        Return MyBase.Channel.GenerateDiscrepanciesAsync(sNontackableDetailIDs, sTrackableItemIDs, iStockTakeID, iLogedInEployeeID, strDealerCode)
    End Function
    
End Class
