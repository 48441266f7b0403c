
' Wraps the remote SOAP operations for trackable items, inventory lists, inventory updates and
' stock status reports as ordinary methods on a WCF client built on ClientBase for the wsMainSoap
' contract. The operations come in two shapes. Some pass their parameters straight to
' MyBase.Channel. Others exchange one request object and one response object; for these, a
' flattened overload copies its arguments into a new request, calls the contract member through a
' cast of Me, and, when synchronous, returns just the result property. Calls go out over the
' channel held by the ClientBase instance, so once that channel faults or is closed, later calls
' on the same client fail and a new client is needed. Task-returning overloads mirror the
' synchronous ones, but the flattened async forms hand back the response wrapper rather than the
' unwrapped result.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Synchronous convenience form of the despatch lookup. It packs the eight filters into a
    ''' TrackableItemListBySaleOrderForDespatch request, sends it through the contract interface,
    ''' and returns only the DataSet from the reply. Apart from the two strings, every filter is a
    ''' positional Integer, so swapping LocationID and ProductID at a call site compiles silently
    ''' and sends the wrong filter values.
    ''' </summary>
    Public Function TrackableItemList2(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request object is built on each call rather than shared, so two calls on the same
        ' client never overwrite each other's filters locally.
        Dim inValue As EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch = New EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderID = SaleOrderID
        inValue.TrackableItemId = TrackableItemId
        inValue.sScanText = sScanText
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap routes the call to whichever member implements
        ' wsMainSoap.TrackableItemList2. This overload has no Implements clause, so it is never
        ' reached through the interface and cannot recurse into itself.
        Dim retVal As EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch1 = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList2(inValue)
        Return retVal.TrackableItemListBySaleOrderForDespatchResult
    End Function
    
    ''' <summary>
    ''' Request-object overload. The Advanced EditorBrowsable setting lets editors that honour it
    ''' hide this member, steering callers to the flattened overload below. It returns the channel's
    ''' task without awaiting it, so any fault surfaces only when the caller awaits.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList2Async(ByVal request As EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch1) Implements EmailReaderService.ws.wsMainSoap.TrackableItemList2Async
        Return MyBase.Channel.TrackableItemList2Async(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous flattened form. Unlike the synchronous overload it does not unwrap anything:
    ''' the awaited value is the TrackableItemListBySaleOrderForDespatch1 wrapper, and the caller
    ''' must read TrackableItemListBySaleOrderForDespatchResult from it to get the DataSet. The
    ''' request is filled in before the task is started.
    ''' </summary>
    Public Function TrackableItemList2Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch1)
        Dim inValue As EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch = New EmailReaderService.ws.TrackableItemListBySaleOrderForDespatch()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderID = SaleOrderID
        inValue.TrackableItemId = TrackableItemId
        inValue.sScanText = sScanText
        inValue.strDealerCode = strDealerCode
        ' The interface call lands on the request-object overload above, which is the member bound
        ' to wsMainSoap.TrackableItemList2Async.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes the same eight filters in the same order as the despatch list. The contract declares
    ''' them as plain parameters, so no request wrapper is built and the DataSet comes straight back
    ''' from the channel.
    ''' </summary>
    Public Function TrackableItemListLargeStock(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListLargeStock
        Return MyBase.Channel.TrackableItemListLargeStock(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The contract returns a DataSet directly here, so the awaited value needs no unwrapping,
    ''' unlike the wrapper-based async overloads elsewhere in this class.
    ''' </summary>
    Public Function TrackableItemListLargeStockAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListLargeStockAsync
        Return MyBase.Channel.TrackableItemListLargeStockAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Implements wsMainSoap.TrackableItemList3 and sends the request object over the channel
    ''' exactly as given. Both flattened TrackableItemList3 overloads below funnel into this
    ''' contract member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList3(ByVal request As EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables) As EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables1 Implements EmailReaderService.ws.wsMainSoap.TrackableItemList3
        Return MyBase.Channel.TrackableItemList3(request)
    End Function
    
    ''' <summary>
    ''' Seven-filter variant. Compared with TrackableItemList2 it drops TrackableItemId and
    ''' sScanText and adds bWithTrackables, which is passed through unchanged; what the flag does is
    ''' decided by the service. The DataSet is taken from
    ''' TrackableItemListBySaleOrderWithTrackablesResult.
    ''' </summary>
    Public Function TrackableItemList3(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal bWithTrackables As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables = New EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderID = SaleOrderID
        inValue.bWithTrackables = bWithTrackables
        inValue.strDealerCode = strDealerCode
        ' The cast dispatches to the request-object overload above, the one implementing
        ' wsMainSoap.TrackableItemList3, not back into this flattened overload.
        Dim retVal As EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables1 = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList3(inValue)
        Return retVal.TrackableItemListBySaleOrderWithTrackablesResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList3Async(ByVal request As EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables1) Implements EmailReaderService.ws.wsMainSoap.TrackableItemList3Async
        Return MyBase.Channel.TrackableItemList3Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the TrackableItemListBySaleOrderWithTrackables1 wrapper task. To get the same
    ''' DataSet the synchronous overload gives, await it and read
    ''' TrackableItemListBySaleOrderWithTrackablesResult.
    ''' </summary>
    Public Function TrackableItemList3Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal bWithTrackables As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables1)
        Dim inValue As EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables = New EmailReaderService.ws.TrackableItemListBySaleOrderWithTrackables()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderID = SaleOrderID
        inValue.bWithTrackables = bWithTrackables
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList3Async(inValue)
    End Function
    
    ''' <summary>
    ''' Besides the scalar IDs, this takes two Integer arrays. Nothing here checks that the arrays
    ''' are non-empty, non-null or of matching length; whatever the caller passes reaches the
    ''' channel unchanged, and the service alone decides how an empty array or Nothing is treated.
    ''' </summary>
    Public Function ProductAvailabilityList(ByVal iSiteID As Integer, ByVal ProductIDs() As Integer, ByVal TrackableItemIDs() As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductAvailabilityList
        Return MyBase.Channel.ProductAvailabilityList(iSiteID, ProductIDs, TrackableItemIDs, iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's DataSet task directly, with no wrapper to unwrap after awaiting.
    ''' </summary>
    Public Function ProductAvailabilityListAsync(ByVal iSiteID As Integer, ByVal ProductIDs() As Integer, ByVal TrackableItemIDs() As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductAvailabilityListAsync
        Return MyBase.Channel.ProductAvailabilityListAsync(iSiteID, ProductIDs, TrackableItemIDs, iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the format-number lookup. It implements wsMainSoap.TrackableItemList4
    ''' and is the target of both two-argument overloads below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList4(ByVal request As EmailReaderService.ws.TrackableItemListByFormat) As EmailReaderService.ws.TrackableItemListByFormat1 Implements EmailReaderService.ws.wsMainSoap.TrackableItemList4
        Return MyBase.Channel.TrackableItemList4(request)
    End Function
    
    ''' <summary>
    ''' Looks trackable items up by a format-number string instead of numeric IDs. Both strings are
    ''' copied into a TrackableItemListByFormat request, and the DataSet is read from
    ''' TrackableItemListByFormatResult.
    ''' </summary>
    Public Function TrackableItemList4(ByVal sTrackableFormatNumber As String, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.TrackableItemListByFormat = New EmailReaderService.ws.TrackableItemListByFormat()
        inValue.sTrackableFormatNumber = sTrackableFormatNumber
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.TrackableItemListByFormat1 = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList4(inValue)
        Return retVal.TrackableItemListByFormatResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemList4Async(ByVal request As EmailReaderService.ws.TrackableItemListByFormat) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListByFormat1) Implements EmailReaderService.ws.wsMainSoap.TrackableItemList4Async
        Return MyBase.Channel.TrackableItemList4Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the TrackableItemListByFormat1 wrapper task, so the caller unwraps
    ''' TrackableItemListByFormatResult after awaiting.
    ''' </summary>
    Public Function TrackableItemList4Async(ByVal sTrackableFormatNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListByFormat1)
        Dim inValue As EmailReaderService.ws.TrackableItemListByFormat = New EmailReaderService.ws.TrackableItemListByFormat()
        inValue.sTrackableFormatNumber = sTrackableFormatNumber
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemList4Async(inValue)
    End Function
    
    ''' <summary>
    ''' The order here is SiteID, ProductID, LocationID, which differs from the TrackableItemList
    ''' methods (SiteID, LocationID, ProductID). For example, TrackableItemByLocationList(1, 20, 7,
    ''' 3, code) sends ProductID 20 and LocationID 7. Copying the argument order from a
    ''' TrackableItemList call would swap the two with no compile error, because both are Integers.
    ''' </summary>
    Public Function TrackableItemByLocationList(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemByLocationList
        Return MyBase.Channel.TrackableItemByLocationList(SiteID, ProductID, LocationID, ItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same argument order as the synchronous method (ProductID second, LocationID third); awaiting
    ''' yields the DataSet directly.
    ''' </summary>
    Public Function TrackableItemByLocationListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemByLocationListAsync
        Return MyBase.Channel.TrackableItemByLocationListAsync(SiteID, ProductID, LocationID, ItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the caller's DataSet with the dealer code and returns whatever Integer the service
    ''' reports. This method neither inspects that value nor raises on any particular number.
    ''' </summary>
    Public Function TrackableItemSave(ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.TrackableItemSave
        Return MyBase.Channel.TrackableItemSave(dsTrackableItem, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaiting gives the same Integer the synchronous save returns, again without any check on its
    ''' value.
    ''' </summary>
    Public Function TrackableItemSaveAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.TrackableItemSaveAsync
        Return MyBase.Channel.TrackableItemSaveAsync(dsTrackableItem, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Restock lookup keyed by one trackable number string rather than by site or product IDs; the
    ''' string is forwarded without trimming or validation.
    ''' </summary>
    Public Function TrackableItemListForRestock(ByVal sTrackableNnumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForRestock
        Return MyBase.Channel.TrackableItemListForRestock(sTrackableNnumber, strDealerCode)
    End Function
    
    Public Function TrackableItemListForRestockAsync(ByVal sTrackableNnumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForRestockAsync
        Return MyBase.Channel.TrackableItemListForRestockAsync(sTrackableNnumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Filters by SaleOrderDetailID, with no SaleOrderID. The numbered variant
    ''' TrackableItemListForPOReservedSaleOrders1 below takes both IDs and goes to a different
    ''' contract operation.
    ''' </summary>
    Public Function TrackableItemListForPOReservedSaleOrders(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForPOReservedSaleOrders
        Return MyBase.Channel.TrackableItemListForPOReservedSaleOrders(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode)
    End Function
    
    Public Function TrackableItemListForPOReservedSaleOrdersAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForPOReservedSaleOrdersAsync
        Return MyBase.Channel.TrackableItemListForPOReservedSaleOrdersAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object overload for the variant that also carries SaleOrderID. It implements
    ''' wsMainSoap.TrackableItemListForPOReservedSaleOrders1 and is reached from the flattened
    ''' overloads through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemListForPOReservedSaleOrders1(ByVal request As EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID) As EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID1 Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForPOReservedSaleOrders1
        Return MyBase.Channel.TrackableItemListForPOReservedSaleOrders1(request)
    End Function
    
    ''' <summary>
    ''' Takes the six filters of TrackableItemListForPOReservedSaleOrders plus SaleOrderID, which
    ''' sits sixth, just before strDealerCode. Because of that position, switching a call from the
    ''' shorter method means inserting an Integer before the dealer code, not appending one.
    ''' </summary>
    Public Function TrackableItemListForPOReservedSaleOrders1(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID = New EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderDetailID = SaleOrderDetailID
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID1 = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemListForPOReservedSaleOrders1(inValue)
        ' Unwrapping here gives callers a plain DataSet, just as the six-filter method returns.
        Return retVal.TrackableItemListForPOReservedSaleOrdersWithSaleIDResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TrackableItemListForPOReservedSaleOrders1Async(ByVal request As EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID1) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForPOReservedSaleOrders1Async
        Return MyBase.Channel.TrackableItemListForPOReservedSaleOrders1Async(request)
    End Function
    
    ''' <summary>
    ''' The awaited value is the TrackableItemListForPOReservedSaleOrdersWithSaleID1 wrapper; read
    ''' TrackableItemListForPOReservedSaleOrdersWithSaleIDResult from it to get the DataSet.
    ''' </summary>
    Public Function TrackableItemListForPOReservedSaleOrders1Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID1)
        Dim inValue As EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID = New EmailReaderService.ws.TrackableItemListForPOReservedSaleOrdersWithSaleID()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.SaleOrderDetailID = SaleOrderDetailID
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemListForPOReservedSaleOrders1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Has exactly the same parameter list as TrackableItemListForPOReservedSaleOrders but calls a
    ''' separate operation. The choice of method, not any flag, decides which list the service
    ''' builds.
    ''' </summary>
    Public Function TrackableItemListForRejectReturn(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForRejectReturn
        Return MyBase.Channel.TrackableItemListForRejectReturn(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode)
    End Function
    
    Public Function TrackableItemListForRejectReturnAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForRejectReturnAsync
        Return MyBase.Channel.TrackableItemListForRejectReturnAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Site and product inventory list; the channel returns the DataSet directly, with no request
    ''' wrapper.
    ''' </summary>
    Public Function InventoryList(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryList
        Return MyBase.Channel.InventoryList(SiteID, ProductID, strDealerCode)
    End Function
    
    Public Function InventoryListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryListAsync
        Return MyBase.Channel.InventoryListAsync(SiteID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as InventoryList, except the second Integer is a SaleOrderID. Since both are
    ''' Integers, passing a ProductID here compiles and is sent as a sale order ID.
    ''' </summary>
    Public Function InventoryListBySaleOrderID(ByVal SiteID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryListBySaleOrderID
        Return MyBase.Channel.InventoryListBySaleOrderID(SiteID, SaleOrderID, strDealerCode)
    End Function
    
    Public Function InventoryListBySaleOrderIDAsync(ByVal SiteID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryListBySaleOrderIDAsync
        Return MyBase.Channel.InventoryListBySaleOrderIDAsync(SiteID, SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Shares InventoryList's parameters and order and differs only in the contract operation it
    ''' calls.
    ''' </summary>
    Public Function InventoryListWithAudit(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryListWithAudit
        Return MyBase.Channel.InventoryListWithAudit(SiteID, ProductID, strDealerCode)
    End Function
    
    Public Function InventoryListWithAuditAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryListWithAuditAsync
        Return MyBase.Channel.InventoryListWithAuditAsync(SiteID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the byte-array inventory list. It implements
    ''' wsMainSoap.InventoryListByte, and the flattened overload below reaches it through the
    ''' interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryListByte(ByVal request As EmailReaderService.ws.InventoryListByteRequest) As EmailReaderService.ws.InventoryListByteResponse Implements EmailReaderService.ws.wsMainSoap.InventoryListByte
        Return MyBase.Channel.InventoryListByte(request)
    End Function
    
    ''' <summary>
    ''' Returns the raw Byte() from InventoryListByteResult without decoding it, so turning the
    ''' bytes into usable data is left to the caller.
    ''' </summary>
    Public Function InventoryListByte(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InventoryListByteRequest = New EmailReaderService.ws.InventoryListByteRequest()
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.InventoryListByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InventoryListByte(inValue)
        Return retVal.InventoryListByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryListByteAsync(ByVal request As EmailReaderService.ws.InventoryListByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryListByteResponse) Implements EmailReaderService.ws.wsMainSoap.InventoryListByteAsync
        Return MyBase.Channel.InventoryListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Leaves the InventoryListByteResponse wrapper intact; read InventoryListByteResult after
    ''' awaiting to get the bytes.
    ''' </summary>
    Public Function InventoryListByteAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryListByteResponse)
        Dim inValue As EmailReaderService.ws.InventoryListByteRequest = New EmailReaderService.ws.InventoryListByteRequest()
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InventoryListByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Adds a stock transfer ID as the third argument. Despite its prefix, mintStockTransferID is
    ''' an ordinary ByVal parameter, forwarded to the channel like the others.
    ''' </summary>
    Public Function InventoryListforSiteDispatch(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryListforSiteDispatch
        Return MyBase.Channel.InventoryListforSiteDispatch(SiteID, ProductID, mintStockTransferID, strDealerCode)
    End Function
    
    Public Function InventoryListforSiteDispatchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryListforSiteDispatchAsync
        Return MyBase.Channel.InventoryListforSiteDispatchAsync(SiteID, ProductID, mintStockTransferID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A separate byte-array operation from InventoryListByte, with its own request and response
    ''' types. It implements wsMainSoap.InventoryByteList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryByteList(ByVal request As EmailReaderService.ws.InventoryByteListRequest) As EmailReaderService.ws.InventoryByteListResponse Implements EmailReaderService.ws.wsMainSoap.InventoryByteList
        Return MyBase.Channel.InventoryByteList(request)
    End Function
    
    ''' <summary>
    ''' The dealer code is written to a property named DealerCode, matching the parameter name used
    ''' here instead of strDealerCode. The bytes come back unwrapped from InventoryByteListResult.
    ''' </summary>
    Public Function InventoryByteList(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InventoryByteListRequest = New EmailReaderService.ws.InventoryByteListRequest()
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.DealerCode = DealerCode
        Dim retVal As EmailReaderService.ws.InventoryByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InventoryByteList(inValue)
        Return retVal.InventoryByteListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryByteListAsync(ByVal request As EmailReaderService.ws.InventoryByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryByteListResponse) Implements EmailReaderService.ws.wsMainSoap.InventoryByteListAsync
        Return MyBase.Channel.InventoryByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the InventoryByteListResponse task; InventoryByteListResult holds the bytes once it
    ''' completes.
    ''' </summary>
    Public Function InventoryByteListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryByteListResponse)
        Dim inValue As EmailReaderService.ws.InventoryByteListRequest = New EmailReaderService.ws.InventoryByteListRequest()
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InventoryByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' isActive is an Integer, not a Boolean, so the caller passes a number that is forwarded
    ''' unchanged; which numbers the service accepts is not settled here.
    ''' </summary>
    Public Function InventoryListBySite(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryListBySite
        Return MyBase.Channel.InventoryListBySite(SiteID, ProductID, isActive, strDealerCode)
    End Function
    
    Public Function InventoryListBySiteAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryListBySiteAsync
        Return MyBase.Channel.InventoryListBySiteAsync(SiteID, ProductID, isActive, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Location-level counterpart of InventoryListBySite, with LocationID inserted third. Its
    ''' SiteID, ProductID, LocationID order matches TrackableItemByLocationList, not the
    ''' TrackableItemList methods.
    ''' </summary>
    Public Function InventoryListByLocation(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryListByLocation
        Return MyBase.Channel.InventoryListByLocation(SiteID, ProductID, LocationID, isActive, strDealerCode)
    End Function
    
    Public Function InventoryListByLocationAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryListByLocationAsync
        Return MyBase.Channel.InventoryListByLocationAsync(SiteID, ProductID, LocationID, isActive, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object update bound to wsMainSoap.InventoryUpdate. It sends an
    ''' InventoryAndAuditUpdate and returns the InventoryAndAuditUpdate1 response as received.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryUpdate(ByVal request As EmailReaderService.ws.InventoryAndAuditUpdate) As EmailReaderService.ws.InventoryAndAuditUpdate1 Implements EmailReaderService.ws.wsMainSoap.InventoryUpdate
        Return MyBase.Channel.InventoryUpdate(request)
    End Function
    
    ''' <summary>
    ''' Declared as a Sub, so the caller gets no value back from the service. The only sign of
    ''' success is returning without an exception, since a failed channel call raises. Use the async
    ''' overload or the request-object overload when the reply itself is needed.
    ''' </summary>
    Public Sub InventoryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
        Dim inValue As EmailReaderService.ws.InventoryAndAuditUpdate = New EmailReaderService.ws.InventoryAndAuditUpdate()
        inValue.dsChanges = dsChanges
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.InventoryAndAuditUpdate1 = CType(Me,EmailReaderService.ws.wsMainSoap).InventoryUpdate(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryUpdateAsync(ByVal request As EmailReaderService.ws.InventoryAndAuditUpdate) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryAndAuditUpdate1) Implements EmailReaderService.ws.wsMainSoap.InventoryUpdateAsync
        Return MyBase.Channel.InventoryUpdateAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the Sub above, this returns the InventoryAndAuditUpdate1 task, so a caller that needs
    ''' the service's reply can await it and inspect the response.
    ''' </summary>
    Public Function InventoryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryAndAuditUpdate1)
        Dim inValue As EmailReaderService.ws.InventoryAndAuditUpdate = New EmailReaderService.ws.InventoryAndAuditUpdate()
        inValue.dsChanges = dsChanges
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InventoryUpdateAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the update scoped by site and product. It implements
    ''' wsMainSoap.InventoryUpdate1 and returns the InventoryUpdateResponse as received.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryUpdate1(ByVal request As EmailReaderService.ws.InventoryUpdateRequest) As EmailReaderService.ws.InventoryUpdateResponse Implements EmailReaderService.ws.wsMainSoap.InventoryUpdate1
        Return MyBase.Channel.InventoryUpdate1(request)
    End Function
    
    ''' <summary>
    ''' Sends the changes DataSet together with SiteID and ProductID. Unlike InventoryUpdate, it
    ''' returns a DataSet taken from InventoryUpdateResult, so the caller gets data back from the
    ''' same round trip.
    ''' </summary>
    Public Function InventoryUpdate1(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.InventoryUpdateRequest = New EmailReaderService.ws.InventoryUpdateRequest()
        inValue.dsChanges = dsChanges
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.InventoryUpdateResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InventoryUpdate1(inValue)
        Return retVal.InventoryUpdateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryUpdate1Async(ByVal request As EmailReaderService.ws.InventoryUpdateRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryUpdateResponse) Implements EmailReaderService.ws.wsMainSoap.InventoryUpdate1Async
        Return MyBase.Channel.InventoryUpdate1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the InventoryUpdateResponse task; await it and read InventoryUpdateResult for the
    ''' DataSet that the synchronous overload returns.
    ''' </summary>
    Public Function InventoryUpdate1Async(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryUpdateResponse)
        Dim inValue As EmailReaderService.ws.InventoryUpdateRequest = New EmailReaderService.ws.InventoryUpdateRequest()
        inValue.dsChanges = dsChanges
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InventoryUpdate1Async(inValue)
    End Function
    
    ''' <summary>
    ''' The eleven positional parameters go to the channel in declared order. strDealerCode is
    ''' tenth, between the exclusion flags and bDisplayBreakdown, not last as in most methods here.
    ''' The two adjacent Booleans (bExcludeProductsForecatsQtyZero, then
    ''' bExcludeProductsBackOrderQtyZero) can be swapped at a call site without any compile error.
    ''' </summary>
    Public Function StockStatusDetails_Reordering(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intSupplierID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal bExcludeProductsForecatsQtyZero As Boolean, ByVal bExcludeProductsBackOrderQtyZero As Boolean, ByVal strDealerCode As String, ByVal bDisplayBreakdown As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_Reordering
        Return MyBase.Channel.StockStatusDetails_Reordering(dtDateFrom, intChannelID, intRegionID, intSiteID, intSupplierID, intDepartmentID, intProductCategoryID, bExcludeProductsForecatsQtyZero, bExcludeProductsBackOrderQtyZero, strDealerCode, bDisplayBreakdown)
    End Function
    
    ''' <summary>
    ''' Async twin with the same eleven-parameter order; awaiting yields the DataSet directly.
    ''' </summary>
    Public Function StockStatusDetails_ReorderingAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intSupplierID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal bExcludeProductsForecatsQtyZero As Boolean, ByVal bExcludeProductsBackOrderQtyZero As Boolean, ByVal strDealerCode As String, ByVal bDisplayBreakdown As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_ReorderingAsync
        Return MyBase.Channel.StockStatusDetails_ReorderingAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intSupplierID, intDepartmentID, intProductCategoryID, bExcludeProductsForecatsQtyZero, bExcludeProductsBackOrderQtyZero, strDealerCode, bDisplayBreakdown)
    End Function
    
    ''' <summary>
    ''' Valuation report with seven Integer filters and the dealer code. intInStockQty is an Integer
    ''' filter passed through unchanged, and unlike the reordering report, no date is taken.
    ''' </summary>
    Public Function StockStatusDetails_Valuation(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_Valuation
        Return MyBase.Channel.StockStatusDetails_Valuation(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, strDealerCode)
    End Function
    
    Public Function StockStatusDetails_ValuationAsync(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_ValuationAsync
        Return MyBase.Channel.StockStatusDetails_ValuationAsync(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same seven Integers as StockStatusDetails_Valuation, plus dtReportDate placed just before
    ''' strDealerCode. The date is forwarded exactly as given; nothing here trims it or checks its
    ''' range.
    ''' </summary>
    Public Function StockStatusDetails_ValuationForOldDays(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal dtReportDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_ValuationForOldDays
        Return MyBase.Channel.StockStatusDetails_ValuationForOldDays(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, dtReportDate, strDealerCode)
    End Function
    
    Public Function StockStatusDetails_ValuationForOldDaysAsync(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal dtReportDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_ValuationForOldDaysAsync
        Return MyBase.Channel.StockStatusDetails_ValuationForOldDaysAsync(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, dtReportDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strDealerCode is ninth here, followed by intSupplierID and bSupCredit. Those two trailing
    ''' filters therefore come after the dealer code rather than next to the other IDs, which
    ''' matters when writing positional calls.
    ''' </summary>
    Public Function StockStatusDetails_Age(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_Age
        Return MyBase.Channel.StockStatusDetails_Age(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit)
    End Function
    
    Public Function StockStatusDetails_AgeAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_AgeAsync
        Return MyBase.Channel.StockStatusDetails_AgeAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit)
    End Function
    
    ''' <summary>
    ''' Shares StockStatusDetails_Age's eleven parameters exactly and differs only in the operation
    ''' called, so the same argument list can be passed to either method.
    ''' </summary>
    Public Function StockStatusDetails_AgeItems(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_AgeItems
        Return MyBase.Channel.StockStatusDetails_AgeItems(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit)
    End Function
    
    Public Function StockStatusDetails_AgeItemsAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockStatusDetails_AgeItemsAsync
        Return MyBase.Channel.StockStatusDetails_AgeItemsAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit)
    End Function
    
    ''' <summary>
    ''' Returns the Boolean the service sends back. A False result is simply returned, not turned
    ''' into an exception, and intUpdatedBy is forwarded without validation.
    ''' </summary>
    Public Function InventoryHistoryUpdate(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intUpdatedBy As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.InventoryHistoryUpdate
        Return MyBase.Channel.InventoryHistoryUpdate(intSiteID, intLocationID, intUpdatedBy, strDealerCode)
    End Function
    
    Public Function InventoryHistoryUpdateAsync(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intUpdatedBy As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.InventoryHistoryUpdateAsync
        Return MyBase.Channel.InventoryHistoryUpdateAsync(intSiteID, intLocationID, intUpdatedBy, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends three DataSets and several scalars in one call, so all of them reach the service
    ''' together rather than through separate saves. After the dealer code come five adjacent
    ''' Integers (iProductID, iQty, iStatusID, iSiteID, iLocationID), which are easy to misorder.
    ''' bIsAvailableForSaleLoc comes last.
    ''' </summary>
    Public Function RestockItemUpdate(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal iProductID As Integer, ByVal iQty As Integer, ByVal iStatusID As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal bIsAvailableForSaleLoc As Boolean) As Boolean Implements EmailReaderService.ws.wsMainSoap.RestockItemUpdate
        Return MyBase.Channel.RestockItemUpdate(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, iProductID, iQty, iStatusID, iSiteID, iLocationID, bIsAvailableForSaleLoc)
    End Function
    
    Public Function RestockItemUpdateAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal iProductID As Integer, ByVal iQty As Integer, ByVal iStatusID As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal bIsAvailableForSaleLoc As Boolean) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.RestockItemUpdateAsync
        Return MyBase.Channel.RestockItemUpdateAsync(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, iProductID, iQty, iStatusID, iSiteID, iLocationID, bIsAvailableForSaleLoc)
    End Function
    
    ''' <summary>
    ''' Sends five DataSets and the dealer code in a single call. strDealerCode is fourth, between
    ''' dsInventoryAudit and dsInventoryContainer, so the DataSet arguments are not all adjacent.
    ''' </summary>
    Public Function InternalTransferItemUpdate(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.InternalTransferItemUpdate
        Return MyBase.Channel.InternalTransferItemUpdate(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale)
    End Function
    
    Public Function InternalTransferItemUpdateAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.InternalTransferItemUpdateAsync
        Return MyBase.Channel.InternalTransferItemUpdateAsync(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale)
    End Function
    
    ''' <summary>
    ''' Request-object form of the byte-based transfer update; it implements
    ''' wsMainSoap.InternalTransferItemUpdateByte and returns the response unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InternalTransferItemUpdateByte(ByVal request As EmailReaderService.ws.InternalTransferItemUpdateByteRequest) As EmailReaderService.ws.InternalTransferItemUpdateByteResponse Implements EmailReaderService.ws.wsMainSoap.InternalTransferItemUpdateByte
        Return MyBase.Channel.InternalTransferItemUpdateByte(request)
    End Function
    
    ''' <summary>
    ''' Byte-array variant of InternalTransferItemUpdate. Trackable items and inventory audit travel
    ''' as Byte() instead of DataSets, while dsInventory, dsInventoryContainer and dsAllocateSale
    ''' stay DataSets. The arrays are assigned to the request without any check, and the Boolean
    ''' comes from InternalTransferItemUpdateByteResult.
    ''' </summary>
    Public Function InternalTransferItemUpdateByte(ByVal arrTrackableItems() As Byte, ByVal dsInventory As System.Data.DataSet, ByVal arrInventoryAudit() As Byte, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet) As Boolean
        Dim inValue As EmailReaderService.ws.InternalTransferItemUpdateByteRequest = New EmailReaderService.ws.InternalTransferItemUpdateByteRequest()
        inValue.arrTrackableItems = arrTrackableItems
        inValue.dsInventory = dsInventory
        inValue.arrInventoryAudit = arrInventoryAudit
        inValue.strDealerCode = strDealerCode
        inValue.dsInventoryContainer = dsInventoryContainer
        inValue.dsAllocateSale = dsAllocateSale
        Dim retVal As EmailReaderService.ws.InternalTransferItemUpdateByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InternalTransferItemUpdateByte(inValue)
        Return retVal.InternalTransferItemUpdateByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InternalTransferItemUpdateByteAsync(ByVal request As EmailReaderService.ws.InternalTransferItemUpdateByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InternalTransferItemUpdateByteResponse) Implements EmailReaderService.ws.wsMainSoap.InternalTransferItemUpdateByteAsync
        Return MyBase.Channel.InternalTransferItemUpdateByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the InternalTransferItemUpdateByteResponse task; await it and read
    ''' InternalTransferItemUpdateByteResult for the Boolean that the synchronous overload returns
    ''' directly.
    ''' </summary>
    Public Function InternalTransferItemUpdateByteAsync(ByVal arrTrackableItems() As Byte, ByVal dsInventory As System.Data.DataSet, ByVal arrInventoryAudit() As Byte, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InternalTransferItemUpdateByteResponse)
        Dim inValue As EmailReaderService.ws.InternalTransferItemUpdateByteRequest = New EmailReaderService.ws.InternalTransferItemUpdateByteRequest()
        inValue.arrTrackableItems = arrTrackableItems
        inValue.dsInventory = dsInventory
        inValue.arrInventoryAudit = arrInventoryAudit
        inValue.strDealerCode = strDealerCode
        inValue.dsInventoryContainer = dsInventoryContainer
        inValue.dsAllocateSale = dsAllocateSale
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InternalTransferItemUpdateByteAsync(inValue)
    End Function
End Class
