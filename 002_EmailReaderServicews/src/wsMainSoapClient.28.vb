' Forwards despatch operations from this service to a remote SOAP endpoint through the WCF channel
' that ClientBase exposes as MyBase.Channel. Many operations hand their plain arguments straight
' to the channel and come in a blocking form and a Task-returning Async form. The others travel as
' request and response message objects. For these, a member marked EditorBrowsable Advanced
' implements the interface by passing the message to the channel. A public overload with plain
' parameters fills a new request, calls that member through a cast to wsMainSoap, and copies the
' result and any ByRef outputs back out. The class keeps no fields of its own beyond what
' ClientBase holds, so no call depends on an earlier one.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Packs the two arguments into a new SupplierDespatchLookupListRequest and sends it through
    ''' the interface member that takes the request object. The Task completes with the whole
    ''' response wrapper rather than an unwrapped value, so after awaiting the caller reads the
    ''' result from the response's own properties.
    ''' </summary>
    Public Function SupplierDespatchLookupListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierDespatchLookupListResponse)
        Dim inValue As EmailReaderService.ws.SupplierDespatchLookupListRequest = New EmailReaderService.ws.SupplierDespatchLookupListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        ' The cast to wsMainSoap makes the one-argument call bind to the interface method, which
        ' dispatches to the class member implementing it. That member is the one that talks to the
        ' channel, not this plain-parameter overload.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SupplierDespatchLookupListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends fifteen search filters in their declared order and returns the DataSet the service
    ''' replies with. It differs from DespatchSearch only by EmployeeId and CustomerDealerName.
    ''' Arguments go positionally, and several neighbours share a type: SendingSiteID and
    ''' ReceivingSiteID are both Integer, and DateFrom and DateTo are both Date. Reordering them
    ''' here would still compile against the interface but silently swap the values sent.
    ''' </summary>
    Public Function DespatchSearchWithEmployee(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal CustomerDealerName As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchSearchWithEmployee
        ' DateFrom and DateTo are value types, so a caller who passes Nothing sends Date.MinValue
        ' rather than an absent date. Any meaning the service gives that value is decided
        ' remotely.
        Return MyBase.Channel.DespatchSearchWithEmployee(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, EmployeeId, strDealerCode, CustomerDealerName)
    End Function
    
    ''' <summary>
    ''' Takes the same fifteen arguments as the blocking search. The channel's Task completes with
    ''' the DataSet, so callers await it instead of holding the thread while the request is in
    ''' flight.
    ''' </summary>
    Public Function DespatchSearchWithEmployeeAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal CustomerDealerName As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchSearchWithEmployeeAsync
        Return MyBase.Channel.DespatchSearchWithEmployeeAsync(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, EmployeeId, strDealerCode, CustomerDealerName)
    End Function
    
    ''' <summary>
    ''' Thirteen-filter search returning a DataSet. The filters are those of
    ''' DespatchSearchWithEmployee without the employee and customer dealer name. The values are
    ''' passed through unchanged, so any defaulting or wildcard handling happens on the service
    ''' side.
    ''' </summary>
    Public Function DespatchSearch(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchSearch
        
        Return MyBase.Channel.DespatchSearch(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of DespatchSearch with the identical argument list. The Task result is the
    ''' same DataSet the blocking call returns.
    ''' </summary>
    Public Function DespatchSearchAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchSearchAsync
        Return MyBase.Channel.DespatchSearchAsync(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Interface implementation for the message form of the despatch-by-ID search. The
    ''' DespatchSearchByDespatchID request already carries every filter. The
    ''' DespatchSearchByDespatchID1 response carries the DataSet in
    ''' DespatchSearchByDespatchIDResult. The Advanced browsable state keeps it out of default
    ''' IntelliSense so callers tend to use the flattened overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DespatchSearch1(ByVal request As EmailReaderService.ws.DespatchSearchByDespatchID) As EmailReaderService.ws.DespatchSearchByDespatchID1 Implements EmailReaderService.ws.wsMainSoap.DespatchSearch1
        Return MyBase.Channel.DespatchSearch1(request)
    End Function
    
    ''' <summary>
    ''' Flattened overload taking DespatchSearch's filters plus DespatchID. Each argument is copied
    ''' one to one into a fresh request before sending. Because every property is assigned, a
    ''' request field keeps its type default only when the caller passes that default.
    ''' </summary>
    Public Function DespatchSearch1(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request per call means concurrent callers never share one message object.
        Dim inValue As EmailReaderService.ws.DespatchSearchByDespatchID = New EmailReaderService.ws.DespatchSearchByDespatchID()
        inValue.DespatchReference = DespatchReference
        inValue.StockTransfer_Sale_Reference = StockTransfer_Sale_Reference
        inValue.DespatchStatusID = DespatchStatusID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.SendingSiteID = SendingSiteID
        inValue.ReceivingSiteID = ReceivingSiteID
        inValue.CourierTrackingNumber = CourierTrackingNumber
        inValue.ChannelID = ChannelID
        inValue.DespatchTypeFilter = DespatchTypeFilter
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.PostalDeliveryRef = PostalDeliveryRef
        inValue.DespatchID = DespatchID
        inValue.strDealerCode = strDealerCode
        ' Routes through the interface so the Advanced member above hands the message to the
        ' channel. retVal is the response wrapper, not the data itself. If the call throws,
        ' nothing below runs and no value is returned.
        Dim retVal As EmailReaderService.ws.DespatchSearchByDespatchID1 = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchSearch1(inValue)
        ' Unwraps the DataSet so this overload returns the same type as DespatchSearch and
        ' DespatchSearchWithEmployee.
        Return retVal.DespatchSearchByDespatchIDResult
    End Function
    
    ''' <summary>
    ''' Awaitable counterpart of the message-level DespatchSearch1. The request object goes to the
    ''' channel unchanged, and the Task yields the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DespatchSearch1Async(ByVal request As EmailReaderService.ws.DespatchSearchByDespatchID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchSearchByDespatchID1) Implements EmailReaderService.ws.wsMainSoap.DespatchSearch1Async
        Return MyBase.Channel.DespatchSearch1Async(request)
    End Function
    
    ''' <summary>
    ''' Fills the request exactly as the blocking flattened overload does. Unlike that overload, it
    ''' returns a Task of the whole DespatchSearchByDespatchID1 wrapper, so after awaiting the
    ''' caller must read DespatchSearchByDespatchIDResult itself.
    ''' </summary>
    Public Function DespatchSearch1Async(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchSearchByDespatchID1)
        Dim inValue As EmailReaderService.ws.DespatchSearchByDespatchID = New EmailReaderService.ws.DespatchSearchByDespatchID()
        inValue.DespatchReference = DespatchReference
        inValue.StockTransfer_Sale_Reference = StockTransfer_Sale_Reference
        inValue.DespatchStatusID = DespatchStatusID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.SendingSiteID = SendingSiteID
        inValue.ReceivingSiteID = ReceivingSiteID
        inValue.CourierTrackingNumber = CourierTrackingNumber
        inValue.ChannelID = ChannelID
        inValue.DespatchTypeFilter = DespatchTypeFilter
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.PostalDeliveryRef = PostalDeliveryRef
        inValue.DespatchID = DespatchID
        inValue.strDealerCode = strDealerCode
        ' Dispatch through the interface again reaches the Advanced async member, which forwards
        ' to the channel. The Task is returned without awaiting, so any failure surfaces where the
        ' caller awaits it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DespatchSearch1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Narrower search taking seven arguments: a despatch reference, a sale order reference and ID,
    ''' a courier tracking number, channel, despatch type and dealer code. It returns the reply
    ''' DataSet unchanged.
    ''' </summary>
    Public Function DespatchSearchAlt(ByVal DespatchReference As String, ByVal SaleOrderRef As String, ByVal SaleOrderID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchSearchAlt
        Return MyBase.Channel.DespatchSearchAlt(DespatchReference, SaleOrderRef, SaleOrderID, CourierTrackingNumber, ChannelID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of DespatchSearchAlt with identical arguments and a DataSet result.
    ''' </summary>
    Public Function DespatchSearchAltAsync(ByVal DespatchReference As String, ByVal SaleOrderRef As String, ByVal SaleOrderID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchSearchAltAsync
        Return MyBase.Channel.DespatchSearchAltAsync(DespatchReference, SaleOrderRef, SaleOrderID, CourierTrackingNumber, ChannelID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Searches by warehouse status and stock site with five arguments and returns a DataSet.
    ''' DespatchSearchByWarehouseStatusByte below takes the same five arguments but returns a Byte
    ''' array.
    ''' </summary>
    Public Function DespatchSearchByWarehouseStatus(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchSearchByWarehouseStatus
        Return MyBase.Channel.DespatchSearchByWarehouseStatus(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of the warehouse-status search. The Task completes with the DataSet.
    ''' </summary>
    Public Function DespatchSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchSearchByWarehouseStatusAsync
        Return MyBase.Channel.DespatchSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of the byte-returning warehouse-status search. It passes the
    ''' request object to the channel and returns the response wrapper as received.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DespatchSearchByWarehouseStatusByte(ByVal request As EmailReaderService.ws.DespatchSearchByWarehouseStatusByteRequest) As EmailReaderService.ws.DespatchSearchByWarehouseStatusByteResponse Implements EmailReaderService.ws.wsMainSoap.DespatchSearchByWarehouseStatusByte
        Return MyBase.Channel.DespatchSearchByWarehouseStatusByte(request)
    End Function
    
    ''' <summary>
    ''' Copies the five filters into a DespatchSearchByWarehouseStatusByteRequest and returns the
    ''' wrapper's Byte array rather than a DataSet. Turning those bytes into usable data is left to
    ''' the caller.
    ''' </summary>
    Public Function DespatchSearchByWarehouseStatusByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DespatchSearchByWarehouseStatusByteRequest = New EmailReaderService.ws.DespatchSearchByWarehouseStatusByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        ' The interface call reaches the Advanced member above. If it throws, no bytes are
        ' returned and the exception passes to the caller.
        Dim retVal As EmailReaderService.ws.DespatchSearchByWarehouseStatusByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchSearchByWarehouseStatusByte(inValue)
        ' Returns exactly what the wrapper holds, so a Nothing result reaches the caller as
        ' Nothing and should be checked before reading its length.
        Return retVal.DespatchSearchByWarehouseStatusByteResult
    End Function
    
    ''' <summary>
    ''' Awaitable message-level form. The request goes to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DespatchSearchByWarehouseStatusByteAsync(ByVal request As EmailReaderService.ws.DespatchSearchByWarehouseStatusByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchSearchByWarehouseStatusByteResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchSearchByWarehouseStatusByteAsync
        Return MyBase.Channel.DespatchSearchByWarehouseStatusByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Same five filters as the blocking byte overload. The Task yields the response wrapper, so
    ''' the caller reads DespatchSearchByWarehouseStatusByteResult after awaiting.
    ''' </summary>
    Public Function DespatchSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchSearchByWarehouseStatusByteResponse)
        Dim inValue As EmailReaderService.ws.DespatchSearchByWarehouseStatusByteRequest = New EmailReaderService.ws.DespatchSearchByWarehouseStatusByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DespatchSearchByWarehouseStatusByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of the manager's pending-collection query in byte form. The
    ''' request and response objects pass straight through the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingDespatchCollectionForManagerByte(ByVal request As EmailReaderService.ws.PendingDespatchCollectionForManagerByteRequest) As EmailReaderService.ws.PendingDespatchCollectionForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingDespatchCollectionForManagerByte
        Return MyBase.Channel.PendingDespatchCollectionForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Nine filters: the five warehouse-status filters plus despatch reference, delivery method,
    ''' channel and dealer category. They are copied into the request, and the wrapper's Byte array
    ''' is returned. PendingDespatchCollectionForManager below takes the same nine and returns a
    ''' DataSet.
    ''' </summary>
    Public Function PendingDespatchCollectionForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.PendingDespatchCollectionForManagerByteRequest = New EmailReaderService.ws.PendingDespatchCollectionForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        inValue.iChannelID = iChannelID
        inValue.iDealerCategoryID = iDealerCategoryID
        ' Goes through the interface to the Advanced member so the message reaches the channel.
        ' retVal holds the response wrapper.
        Dim retVal As EmailReaderService.ws.PendingDespatchCollectionForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingDespatchCollectionForManagerByte(inValue)
        ' Only the byte result is handed back. The caller still holds the arguments it passed,
        ' since none of them are ByRef.
        Return retVal.PendingDespatchCollectionForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Awaitable message-level form of the pending-collection byte query.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingDespatchCollectionForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingDespatchCollectionForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDespatchCollectionForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingDespatchCollectionForManagerByteAsync
        Return MyBase.Channel.PendingDespatchCollectionForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same nine-field request as the blocking byte overload. It returns the Task of the
    ''' response wrapper, not of the Byte array.
    ''' </summary>
    Public Function PendingDespatchCollectionForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDespatchCollectionForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.PendingDespatchCollectionForManagerByteRequest = New EmailReaderService.ws.PendingDespatchCollectionForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        inValue.iChannelID = iChannelID
        inValue.iDealerCategoryID = iDealerCategoryID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingDespatchCollectionForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' DataSet form of the pending-collection query. The nine arguments go positionally to the
    ''' channel, in the same order as the byte request's fields.
    ''' </summary>
    Public Function PendingDespatchCollectionForManager(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PendingDespatchCollectionForManager
        Return MyBase.Channel.PendingDespatchCollectionForManager(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID)
    End Function
    
    ''' <summary>
    ''' Awaitable DataSet form. The Task completes with the reply DataSet.
    ''' </summary>
    Public Function PendingDespatchCollectionForManagerAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PendingDespatchCollectionForManagerAsync
        Return MyBase.Channel.PendingDespatchCollectionForManagerAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of the manager's pending customer-receive query in byte form.
    ''' The message goes to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingCustomerReceiveForManagerByte(ByVal request As EmailReaderService.ws.PendingCustomerReceiveForManagerByteRequest) As EmailReaderService.ws.PendingCustomerReceiveForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingCustomerReceiveForManagerByte
        Return MyBase.Channel.PendingCustomerReceiveForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Takes eight filters, the pending-collection set without iDealerCategoryID, copies them into
    ''' the request and returns the wrapper's Byte array.
    ''' </summary>
    Public Function PendingCustomerReceiveForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.PendingCustomerReceiveForManagerByteRequest = New EmailReaderService.ws.PendingCustomerReceiveForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        inValue.iChannelID = iChannelID
        Dim retVal As EmailReaderService.ws.PendingCustomerReceiveForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingCustomerReceiveForManagerByte(inValue)
        ' Unwraps PendingCustomerReceiveForManagerByteResult. Nothing in the wrapper comes back as
        ' Nothing.
        Return retVal.PendingCustomerReceiveForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Awaitable message-level form of the customer-receive byte query.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingCustomerReceiveForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingCustomerReceiveForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingCustomerReceiveForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingCustomerReceiveForManagerByteAsync
        Return MyBase.Channel.PendingCustomerReceiveForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Same eight-field request as the blocking overload. The caller awaits the wrapper and reads
    ''' the byte result from it.
    ''' </summary>
    Public Function PendingCustomerReceiveForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingCustomerReceiveForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.PendingCustomerReceiveForManagerByteRequest = New EmailReaderService.ws.PendingCustomerReceiveForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        inValue.iChannelID = iChannelID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingCustomerReceiveForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of the manager's pending document-print query in byte form. It
    ''' forwards to the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingDocumentPrintForManagerByte(ByVal request As EmailReaderService.ws.PendingDocumentPrintForManagerByteRequest) As EmailReaderService.ws.PendingDocumentPrintForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingDocumentPrintForManagerByte
        Return MyBase.Channel.PendingDocumentPrintForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Takes the same eight filters as the customer-receive query, in the same order, and returns
    ''' the byte result of a PendingDocumentPrintForManagerByteResponse.
    ''' </summary>
    Public Function PendingDocumentPrintForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.PendingDocumentPrintForManagerByteRequest = New EmailReaderService.ws.PendingDocumentPrintForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        inValue.iChannelID = iChannelID
        Dim retVal As EmailReaderService.ws.PendingDocumentPrintForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingDocumentPrintForManagerByte(inValue)
        ' Unwraps the Byte array. A Nothing result passes through to the caller unchanged.
        Return retVal.PendingDocumentPrintForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Awaitable message-level form of the document-print byte query.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingDocumentPrintForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingDocumentPrintForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDocumentPrintForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingDocumentPrintForManagerByteAsync
        Return MyBase.Channel.PendingDocumentPrintForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same eight fields as the blocking overload. It returns the Task of the response
    ''' wrapper.
    ''' </summary>
    Public Function PendingDocumentPrintForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDocumentPrintForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.PendingDocumentPrintForManagerByteRequest = New EmailReaderService.ws.PendingDocumentPrintForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        inValue.iChannelID = iChannelID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingDocumentPrintForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of the manager's pending-delivery query in byte form. It
    ''' forwards the request object to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingDespatchDeliveryForManagerByte(ByVal request As EmailReaderService.ws.PendingDespatchDeliveryForManagerByteRequest) As EmailReaderService.ws.PendingDespatchDeliveryForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.PendingDespatchDeliveryForManagerByte
        Return MyBase.Channel.PendingDespatchDeliveryForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Eight filters where sTrackaningNo takes the place that iChannelID holds in the
    ''' customer-receive and document-print queries. The eighth argument is therefore a String here,
    ''' not an Integer.
    ''' </summary>
    Public Function PendingDespatchDeliveryForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal sTrackaningNo As String) As Byte()
        Dim inValue As EmailReaderService.ws.PendingDespatchDeliveryForManagerByteRequest = New EmailReaderService.ws.PendingDespatchDeliveryForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        ' The parameter and request property share the spelling sTrackaningNo. Renaming one
        ' without the other breaks this assignment at compile time.
        inValue.sTrackaningNo = sTrackaningNo
        Dim retVal As EmailReaderService.ws.PendingDespatchDeliveryForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingDespatchDeliveryForManagerByte(inValue)
        ' Returns the wrapper's Byte array unchanged.
        Return retVal.PendingDespatchDeliveryForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Awaitable message-level form of the pending-delivery byte query.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PendingDespatchDeliveryForManagerByteAsync(ByVal request As EmailReaderService.ws.PendingDespatchDeliveryForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDespatchDeliveryForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.PendingDespatchDeliveryForManagerByteAsync
        Return MyBase.Channel.PendingDespatchDeliveryForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Same eight-field request as the blocking overload, with sTrackaningNo last. The Task yields
    ''' the wrapper.
    ''' </summary>
    Public Function PendingDespatchDeliveryForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal sTrackaningNo As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingDespatchDeliveryForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.PendingDespatchDeliveryForManagerByteRequest = New EmailReaderService.ws.PendingDespatchDeliveryForManagerByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.sDespatchReference = sDespatchReference
        inValue.iDeliveryMethodID = iDeliveryMethodID
        inValue.sTrackaningNo = sTrackaningNo
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingDespatchDeliveryForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Lists detail lines for a despatch. Both DespatchID and DespatchDetailID are sent as given,
    ''' with TypeOfDespatch and the dealer code, and the reply DataSet is returned.
    ''' </summary>
    Public Function DespatchDetailList(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchDetailList
        
        Return MyBase.Channel.DespatchDetailList(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of DespatchDetailList with the same four arguments.
    ''' </summary>
    Public Function DespatchDetailListAsync(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchDetailListAsync
        
        Return MyBase.Channel.DespatchDetailListAsync(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists products for a stock transfer by StockTransferID, despatch type and dealer code,
    ''' returning the reply DataSet.
    ''' </summary>
    Public Function DespatchProductList(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchProductList
        Return MyBase.Channel.DespatchProductList(StockTransferID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of DespatchProductList.
    ''' </summary>
    Public Function DespatchProductListAsync(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchProductListAsync
        Return MyBase.Channel.DespatchProductListAsync(StockTransferID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Like DespatchProductList with an extra SupplierID between TypeOfDespatch and strDealerCode.
    ''' The order matters because both neighbours of SupplierID are the same types as other
    ''' arguments.
    ''' </summary>
    Public Function DespatchProductListWithSupplier(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchProductListWithSupplier
        Return MyBase.Channel.DespatchProductListWithSupplier(StockTransferID, TypeOfDespatch, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of DespatchProductListWithSupplier with the same four arguments.
    ''' </summary>
    Public Function DespatchProductListWithSupplierAsync(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchProductListWithSupplierAsync
        Return MyBase.Channel.DespatchProductListWithSupplierAsync(StockTransferID, TypeOfDespatch, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the whole DsTrackableItems DataSet with the despatch reference and dealer code, and
    ''' returns the service's String reply. How an empty or Nothing reply is to be read is not
    ''' decided here.
    ''' </summary>
    Public Function ValidateSupplierRestrictionOfDespatchItems(ByVal DsTrackableItems As System.Data.DataSet, ByVal DespatchReference As String, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.ValidateSupplierRestrictionOfDespatchItems
        Return MyBase.Channel.ValidateSupplierRestrictionOfDespatchItems(DsTrackableItems, DespatchReference, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of the supplier-restriction check. The Task completes with the String reply.
    ''' </summary>
    Public Function ValidateSupplierRestrictionOfDespatchItemsAsync(ByVal DsTrackableItems As System.Data.DataSet, ByVal DespatchReference As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.ValidateSupplierRestrictionOfDespatchItemsAsync
        Return MyBase.Channel.ValidateSupplierRestrictionOfDespatchItemsAsync(DsTrackableItems, DespatchReference, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of DespatchSave. It forwards the DespatchSaveRequest to the
    ''' channel and returns the DespatchSaveResponse holding the result DataSet and the updated
    ''' outputs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DespatchSave(ByVal request As EmailReaderService.ws.DespatchSaveRequest) As EmailReaderService.ws.DespatchSaveResponse Implements EmailReaderService.ws.wsMainSoap.DespatchSave
        Return MyBase.Channel.DespatchSave(request)
    End Function
    
    ''' <summary>
    ''' DespatchID and IsSucssesfull are ByRef: the caller's values are sent with the request and
    ''' then replaced by the response's values. Because the replacement happens only after the call
    ''' returns, a failing call leaves the caller's variables as they were.
    ''' </summary>
    Public Function DespatchSave(ByVal dsChanges As System.Data.DataSet, ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DespatchSaveRequest = New EmailReaderService.ws.DespatchSaveRequest()
        inValue.dsChanges = dsChanges
        ' The incoming DespatchID and IsSucssesfull travel to the service as well, so whatever the
        ' caller holds is part of the request.
        inValue.DespatchID = DespatchID
        inValue.IsSucssesfull = IsSucssesfull
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch reaches the Advanced DespatchSave above. If it throws, the two ByRef
        ' variables are never written.
        Dim retVal As EmailReaderService.ws.DespatchSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchSave(inValue)
        ' Overwrites the caller's DespatchID with the response's value. For example, a caller
        ' passing 0 holds 42 afterwards if the response carries 42, and still 0 if the response
        ' carries 0.
        DespatchID = retVal.DespatchID
        ' IsSucssesfull is likewise taken from the response, so the caller's input value is only a
        ' request field, not a default that survives the call.
        IsSucssesfull = retVal.IsSucssesfull
        ' The returned DataSet is the response's DespatchSaveResult, separate from the dsChanges
        ' the caller sent.
        Return retVal.DespatchSaveResult
    End Function
    
    ''' <summary>
    ''' The outputs exist only once the Task completes, so this form takes and returns the message
    ''' objects. Reading DespatchID and IsSucssesfull from the awaited response is left to the
    ''' caller.
    ''' </summary>
    Public Function DespatchSaveAsync(ByVal request As EmailReaderService.ws.DespatchSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchSaveResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchSaveAsync
        Return MyBase.Channel.DespatchSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of the byte form of the despatch save. It passes the request to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DespatchSaveByte(ByVal request As EmailReaderService.ws.DespatchSaveByteRequest) As EmailReaderService.ws.DespatchSaveByteResponse Implements EmailReaderService.ws.wsMainSoap.DespatchSaveByte
        Return MyBase.Channel.DespatchSaveByte(request)
    End Function
    
    ''' <summary>
    ''' Byte-array counterpart of DespatchSave. The changes go as dsByteChanges and the result comes
    ''' back as a Byte array, with the same ByRef handling of DespatchID and IsSucssesfull.
    ''' </summary>
    Public Function DespatchSaveByte(ByVal dsByteChanges() As Byte, ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DespatchSaveByteRequest = New EmailReaderService.ws.DespatchSaveByteRequest()
        inValue.dsByteChanges = dsByteChanges
        inValue.DespatchID = DespatchID
        inValue.IsSucssesfull = IsSucssesfull
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.strDealerCode = strDealerCode
        ' Both ByRef outputs are written only after this call returns. A failure here leaves them
        ' at the caller's input values.
        Dim retVal As EmailReaderService.ws.DespatchSaveByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchSaveByte(inValue)
        DespatchID = retVal.DespatchID
        IsSucssesfull = retVal.IsSucssesfull
        ' Returns DespatchSaveByteResult after the outputs have been copied, so the caller sees
        ' all three values together.
        Return retVal.DespatchSaveByteResult
    End Function
    
    ''' <summary>
    ''' Awaitable message form. The caller reads DespatchID, IsSucssesfull and the byte result from
    ''' the awaited DespatchSaveByteResponse.
    ''' </summary>
    Public Function DespatchSaveByteAsync(ByVal request As EmailReaderService.ws.DespatchSaveByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchSaveByteResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchSaveByteAsync
        Return MyBase.Channel.DespatchSaveByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of SaleDespatchSave. The SaleDespatchSaveRequest goes to the
    ''' channel and the response carries the DataSet plus three output fields.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SaleDespatchSave(ByVal request As EmailReaderService.ws.SaleDespatchSaveRequest) As EmailReaderService.ws.SaleDespatchSaveResponse Implements EmailReaderService.ws.wsMainSoap.SaleDespatchSave
        Return MyBase.Channel.SaleDespatchSave(request)
    End Function
    
    ''' <summary>
    ''' Three ByRef outputs here: DespatchID, IsSucssesfull and sError. dsConnect, SiteID and
    ''' EmployeeID go only one way.
    ''' </summary>
    Public Function SaleDespatchSave(ByVal dsChanges As System.Data.DataSet, ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnect As System.Data.DataSet, ByRef sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleDespatchSaveRequest = New EmailReaderService.ws.SaleDespatchSaveRequest()
        inValue.dsChanges = dsChanges
        inValue.DespatchID = DespatchID
        inValue.IsSucssesfull = IsSucssesfull
        inValue.TypeOfDespatch = TypeOfDespatch
        ' dsConnect is a second DataSet sent beside dsChanges. Only dsChanges has a matching
        ' result in the response.
        inValue.dsConnect = dsConnect
        ' sError is sent as well as returned, so whatever text the caller holds is part of the
        ' request.
        inValue.sError = sError
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        ' If the call throws, none of the three ByRef variables below are updated.
        Dim retVal As EmailReaderService.ws.SaleDespatchSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleDespatchSave(inValue)
        ' The three outputs are copied in declared order before the DataSet is returned. A caller
        ' checking sError after the call sees the response's value, not its own input.
        DespatchID = retVal.DespatchID
        IsSucssesfull = retVal.IsSucssesfull
        sError = retVal.sError
        ' Returns SaleDespatchSaveResult. IsSucssesfull and sError carry the service's own report
        ' alongside it.
        Return retVal.SaleDespatchSaveResult
    End Function
    
    ''' <summary>
    ''' Awaitable message form. All three outputs must be read from the awaited
    ''' SaleDespatchSaveResponse.
    ''' </summary>
    Public Function SaleDespatchSaveAsync(ByVal request As EmailReaderService.ws.SaleDespatchSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleDespatchSaveResponse) Implements EmailReaderService.ws.wsMainSoap.SaleDespatchSaveAsync
        Return MyBase.Channel.SaleDespatchSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' The service replies with a plain Object, so callers must cast or, with Option Strict Off in
    ''' this file, use it late-bound. The parameter here is DealerCode rather than strDealerCode,
    ''' but it is still passed positionally.
    ''' </summary>
    Public Function UpdateDespatchStatusForCancel(ByVal DespatchID As Integer, ByVal DealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.UpdateDespatchStatusForCancel
        Return MyBase.Channel.UpdateDespatchStatusForCancel(DespatchID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of the cancel-status update. The Task completes with the same untyped Object.
    ''' </summary>
    Public Function UpdateDespatchStatusForCancelAsync(ByVal DespatchID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.UpdateDespatchStatusForCancelAsync
        Return MyBase.Channel.UpdateDespatchStatusForCancelAsync(DespatchID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level implementation of DespatchDetailSave. It forwards the request to the channel
    ''' and returns the response with the result DataSet and updated DespatchDetailID.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DespatchDetailSave(ByVal request As EmailReaderService.ws.DespatchDetailSaveRequest) As EmailReaderService.ws.DespatchDetailSaveResponse Implements EmailReaderService.ws.wsMainSoap.DespatchDetailSave
        Return MyBase.Channel.DespatchDetailSave(request)
    End Function
    
    ''' <summary>
    ''' Only DespatchDetailID is ByRef. DespatchID, the three site and location IDs, TypeOfDespatch
    ''' and the dealer code are sent one way, so the caller's DespatchID is never changed by this
    ''' call.
    ''' </summary>
    Public Function DespatchDetailSave(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByRef DespatchDetailID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DestinationSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DespatchDetailSaveRequest = New EmailReaderService.ws.DespatchDetailSaveRequest()
        inValue.dsChanges = dsChanges
        inValue.DespatchID = DespatchID
        ' The caller's current DespatchDetailID is sent, and the response's value later replaces
        ' it.
        inValue.DespatchDetailID = DespatchDetailID
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.DestinationSiteID = DestinationSiteID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch reaches the Advanced member above. A failure leaves DespatchDetailID
        ' at its input value.
        Dim retVal As EmailReaderService.ws.DespatchDetailSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchDetailSave(inValue)
        ' Copies the response's detail ID back. For example, passing 0 leaves the caller holding
        ' whatever ID the response reports, such as 7.
        DespatchDetailID = retVal.DespatchDetailID
        ' Returns the DespatchDetailSaveResult DataSet after the ByRef copy.
        Return retVal.DespatchDetailSaveResult
    End Function
    
    ''' <summary>
    ''' Awaitable message form. The caller reads DespatchDetailID and the DataSet from the awaited
    ''' response.
    ''' </summary>
    Public Function DespatchDetailSaveAsync(ByVal request As EmailReaderService.ws.DespatchDetailSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchDetailSaveResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchDetailSaveAsync
        Return MyBase.Channel.DespatchDetailSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' Sub with no reply value. Completion of the call is the only signal, and a failure surfaces
    ''' as an exception from the channel.
    ''' </summary>
    Public Sub DespatchFinalise(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.DespatchFinalise
        MyBase.Channel.DespatchFinalise(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Returns a non-generic Task: awaiting it only shows that the finalise call finished, with no
    ''' value to read.
    ''' </summary>
    Public Function DespatchFinaliseAsync(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.DespatchFinaliseAsync
        Return MyBase.Channel.DespatchFinaliseAsync(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same four arguments as DespatchFinalise, sent to a separate service operation. Like that
    ''' Sub, it returns nothing.
    ''' </summary>
    Public Sub DespatchFinaliseForDSIntegration(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.DespatchFinaliseForDSIntegration
        MyBase.Channel.DespatchFinaliseForDSIntegration(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode)
    End Sub
    
End Class
