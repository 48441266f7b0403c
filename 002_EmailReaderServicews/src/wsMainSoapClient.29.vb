' Acts as the client side of the wsMainSoap SOAP service: each member satisfies the interface by
' passing its arguments to the channel held by the ClientBase base class and returning the reply
' unchanged. Most operations come as a blocking call returning a DataSet, Boolean, Integer, Byte()
' or Object(), paired with an Async twin returning a Task. A few operations use request and
' response message objects: a hidden overload takes the request, and a public flat overload fills
' a new request from its parameters, sends it back through the interface to that hidden overload,
' and unpacks the result. The only shared state is the base channel, which every call goes
' through, and no Async member awaits anything, so faults appear when the caller observes the
' task. Option Strict Off lets implicit narrowing and late-bound conversions compile throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Returns a non-generic Task, so the caller learns only whether the remote finalise call
    ''' completed or faulted, never a value; DespatchID, EmployeeID, TypeOfDespatch and
    ''' strDealerCode reach the channel in that order unchanged.
    ''' </summary>
    Public Function DespatchFinaliseForDSIntegrationAsync(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.DespatchFinaliseForDSIntegrationAsync
        Return MyBase.Channel.DespatchFinaliseForDSIntegrationAsync(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Blocks the calling thread until the service replies or the channel gives up; the DataSet is
    ''' handed back exactly as deserialized from the reply, with no checks on its tables here.
    ''' </summary>
    Public Function DespatchPrintSelect(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchPrintSelect
        Return MyBase.Channel.DespatchPrintSelect(DespatchID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based twin of DespatchPrintSelect with the same three arguments; a fault or timeout
    ''' surfaces only when the caller awaits the task or reads its Result.
    ''' </summary>
    Public Function DespatchPrintSelectAsync(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchPrintSelectAsync
        Return MyBase.Channel.DespatchPrintSelectAsync(DespatchID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the print and connection lookups nearby, this one takes no TypeOfDespatch; only the
    ''' despatch ID and dealer code travel to the service.
    ''' </summary>
    Public Function DespatchedTrackableNumbersList(ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchedTrackableNumbersList
        Return MyBase.Channel.DespatchedTrackableNumbersList(DespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same two arguments as DespatchedTrackableNumbersList; the task completes with the DataSet
    ''' the service sends back.
    ''' </summary>
    Public Function DespatchedTrackableNumbersListAsync(ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchedTrackableNumbersListAsync
        Return MyBase.Channel.DespatchedTrackableNumbersListAsync(DespatchID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by product and site rather than by despatch. ProductID and SiteID are both Integer, so
    ''' a call meant as ProductID 7, SiteID 3 that swaps them still compiles and silently asks about
    ''' product 3 at site 7.
    ''' </summary>
    Public Function DespatchedBatchList(ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchedBatchList
        Return MyBase.Channel.DespatchedBatchList(ProductID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of DespatchedBatchList; the ProductID-then-SiteID order matters here in
    ''' the same way.
    ''' </summary>
    Public Function DespatchedBatchListAsync(ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchedBatchListAsync
        Return MyBase.Channel.DespatchedBatchListAsync(ProductID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message form of the print-data call: the caller supplies a whole
    ''' DespatchPrintLoadDataRequest and receives the whole response. The Advanced editor-browsable
    ''' setting keeps it out of default IntelliSense lists so the flat overload below is what
    ''' callers normally see, yet that flat overload still reaches the channel through this member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchPrintLoadData(ByVal request As EmailReaderService.ws.DespatchPrintLoadDataRequest) As EmailReaderService.ws.DespatchPrintLoadDataResponse Implements EmailReaderService.ws.wsMainSoap.DespatchPrintLoadData
        Return MyBase.Channel.DespatchPrintLoadData(request)
    End Function
    
    ''' <summary>
    ''' Flat overload with sixteen parameters that fills a DespatchPrintLoadDataRequest member by
    ''' member, sends it, and returns just the DataSet from the response. It carries no Implements
    ''' clause, so reshaping its parameters affects only its callers and leaves the service contract
    ''' alone.
    ''' </summary>
    Public Function DespatchPrintLoadData(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal bPrintInvoice As Boolean, ByVal bPrintDespatch As Boolean, ByVal bPrintCashBack As Boolean, ByVal bPrintTermsAndConditions As Boolean, ByVal bPrintLable As Boolean, ByVal bPrintConnectionList As Boolean, ByVal bPrintConnection As Boolean, ByVal InvoiceID As Integer, ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal DeliveryMethodID As Integer, ByVal CustomerID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal bExportSerials As Boolean) As System.Data.DataSet
        ' A new request object per call means values from one call are never carried into the next
        ' on the same client instance.
        Dim inValue As EmailReaderService.ws.DespatchPrintLoadDataRequest = New EmailReaderService.ws.DespatchPrintLoadDataRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        ' The seven print flags that follow are all Boolean, so assigning one to a neighbour's
        ' member would still compile yet change what the service is asked to produce; keep each
        ' parameter paired with its same-named member.
        inValue.bPrintInvoice = bPrintInvoice
        inValue.bPrintDespatch = bPrintDespatch
        inValue.bPrintCashBack = bPrintCashBack
        inValue.bPrintTermsAndConditions = bPrintTermsAndConditions
        inValue.bPrintLable = bPrintLable
        inValue.bPrintConnectionList = bPrintConnectionList
        inValue.bPrintConnection = bPrintConnection
        ' The six Integer IDs are copied without checks or defaults; for example InvoiceID 0 with
        ' DespatchID 15 goes out as exactly 0 and 15.
        inValue.InvoiceID = InvoiceID
        inValue.DespatchID = DespatchID
        inValue.SaleOrderID = SaleOrderID
        inValue.DeliveryMethodID = DeliveryMethodID
        inValue.CustomerID = CustomerID
        inValue.WorkStationID = WorkStationID
        inValue.strDealerCode = strDealerCode
        inValue.bExportSerials = bExportSerials
        ' Casting Me to the interface sends the call through the Implements member above rather
        ' than straight to the channel, so both overloads share one route to the service. If the
        ' call faults, the exception leaves here and retVal is never read.
        Dim retVal As EmailReaderService.ws.DespatchPrintLoadDataResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchPrintLoadData(inValue)
        ' The caller gets the DespatchPrintLoadDataResult member alone, not the response wrapper.
        Return retVal.DespatchPrintLoadDataResult
    End Function
    
    ''' <summary>
    ''' Async message form, hidden like its blocking twin; the task yields the full response, so the
    ''' caller reads DespatchPrintLoadDataResult from it after awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchPrintLoadDataAsync(ByVal request As EmailReaderService.ws.DespatchPrintLoadDataRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchPrintLoadDataResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchPrintLoadDataAsync
        Return MyBase.Channel.DespatchPrintLoadDataAsync(request)
    End Function
    
    ''' <summary>
    ''' Packs the same sixteen arguments as the blocking flat overload but returns a task of the
    ''' whole response rather than the DataSet, so callers must unwrap DespatchPrintLoadDataResult
    ''' themselves.
    ''' </summary>
    Public Function DespatchPrintLoadDataAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal bPrintInvoice As Boolean, ByVal bPrintDespatch As Boolean, ByVal bPrintCashBack As Boolean, ByVal bPrintTermsAndConditions As Boolean, ByVal bPrintLable As Boolean, ByVal bPrintConnectionList As Boolean, ByVal bPrintConnection As Boolean, ByVal InvoiceID As Integer, ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal DeliveryMethodID As Integer, ByVal CustomerID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal bExportSerials As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchPrintLoadDataResponse)
        Dim inValue As EmailReaderService.ws.DespatchPrintLoadDataRequest = New EmailReaderService.ws.DespatchPrintLoadDataRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.bPrintInvoice = bPrintInvoice
        inValue.bPrintDespatch = bPrintDespatch
        inValue.bPrintCashBack = bPrintCashBack
        inValue.bPrintTermsAndConditions = bPrintTermsAndConditions
        inValue.bPrintLable = bPrintLable
        inValue.bPrintConnectionList = bPrintConnectionList
        inValue.bPrintConnection = bPrintConnection
        inValue.InvoiceID = InvoiceID
        inValue.DespatchID = DespatchID
        inValue.SaleOrderID = SaleOrderID
        inValue.DeliveryMethodID = DeliveryMethodID
        inValue.CustomerID = CustomerID
        inValue.WorkStationID = WorkStationID
        inValue.strDealerCode = strDealerCode
        inValue.bExportSerials = bExportSerials
        ' Goes through the interface cast to the async message member, which asks the channel;
        ' nothing is awaited, so this method returns as soon as the task exists.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DespatchPrintLoadDataAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Asks for the despatches of one sale order, narrowed by TypeOfDespatch; the reply DataSet is
    ''' passed back untouched.
    ''' </summary>
    Public Function DespatchListBySaleOrderID(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchListBySaleOrderID
        Return MyBase.Channel.DespatchListBySaleOrderID(SaleOrderID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DespatchListBySaleOrderID taking the same three arguments in the same order.
    ''' </summary>
    Public Function DespatchListBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchListBySaleOrderIDAsync
        Return MyBase.Channel.DespatchListBySaleOrderIDAsync(SaleOrderID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message form of the lock-or-release lookup; its response holds both a DataSet result and a
    ''' Description string, which the flat overload below separates.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchListBySaleOrderIDLockSaleOrderForDespatch(ByVal request As EmailReaderService.ws.DespatchListBySaleOrderIDLockSaleOrderForDespatchRequest) As EmailReaderService.ws.DespatchListBySaleOrderIDLockSaleOrderForDespatchResponse Implements EmailReaderService.ws.wsMainSoap.DespatchListBySaleOrderIDLockSaleOrderForDespatch
        Return MyBase.Channel.DespatchListBySaleOrderIDLockSaleOrderForDespatch(request)
    End Function
    
    ''' <summary>
    ''' Sends SaleOrderID, TypeOfDespatch, EmployeeID, the IsLockOrReleale flag, Description and
    ''' strDealerCode, then copies the reply's Description back through the ByRef parameter.
    ''' Description is therefore in-out: a caller whose variable holds "pending" finds it replaced
    ''' by the service's reply text once the call returns normally.
    ''' </summary>
    Public Function DespatchListBySaleOrderIDLockSaleOrderForDespatch(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByRef Description As String, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DespatchListBySaleOrderIDLockSaleOrderForDespatchRequest = New EmailReaderService.ws.DespatchListBySaleOrderIDLockSaleOrderForDespatchRequest()
        inValue.SaleOrderID = SaleOrderID
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.EmployeeID = EmployeeID
        inValue.IsLockOrReleale = IsLockOrReleale
        ' The caller's current Description goes out inside the request, so the service receives
        ' the incoming value before this method overwrites the variable.
        inValue.Description = Description
        inValue.strDealerCode = strDealerCode
        ' Same interface-cast route as the other flat overloads, landing in the Implements member
        ' above and then the channel.
        Dim retVal As EmailReaderService.ws.DespatchListBySaleOrderIDLockSaleOrderForDespatchResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchListBySaleOrderIDLockSaleOrderForDespatch(inValue)
        ' Reached only when the call returned normally; on a fault the exception skips this line
        ' and the caller's Description keeps its previous value.
        Description = retVal.Description
        ' Description is updated before the DataSet is returned, so both outputs come from the
        ' same reply.
        Return retVal.DespatchListBySaleOrderIDLockSaleOrderForDespatchResult
    End Function
    
    ''' <summary>
    ''' The async form works with whole message objects only; a task cannot write back through
    ''' ByRef, so the caller sets Description on the request and reads both Description and the
    ''' DataSet from the awaited response.
    ''' </summary>
    Public Function DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(ByVal request As EmailReaderService.ws.DespatchListBySaleOrderIDLockSaleOrderForDespatchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchListBySaleOrderIDLockSaleOrderForDespatchResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync
        Return MyBase.Channel.DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(request)
    End Function
    
    ''' <summary>
    ''' Connection list for one despatch, narrowed by TypeOfDespatch and scoped by the dealer code.
    ''' </summary>
    Public Function DespatchConnectionList(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchConnectionList
        Return MyBase.Channel.DespatchConnectionList(DespatchID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; DespatchID precedes TypeOfDespatch and both are Integer, so a swap would compile
    ''' and query the wrong despatch.
    ''' </summary>
    Public Function DespatchConnectionListAsync(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchConnectionListAsync
        Return MyBase.Channel.DespatchConnectionListAsync(DespatchID, TypeOfDespatch, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up connection data by sale order instead of by despatch, with no type filter.
    ''' </summary>
    Public Function DespatchConnectionListBySaleOrderID(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchConnectionListBySaleOrderID
        Return MyBase.Channel.DespatchConnectionListBySaleOrderID(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of DespatchConnectionListBySaleOrderID with identical arguments.
    ''' </summary>
    Public Function DespatchConnectionListBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchConnectionListBySaleOrderIDAsync
        Return MyBase.Channel.DespatchConnectionListBySaleOrderIDAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iDespatchID and iSaleID are both Integer and are passed positionally, so their order is the
    ''' only thing tying each to its meaning on the service side.
    ''' </summary>
    Public Function DespatchLoadData(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchLoadData
        Return MyBase.Channel.DespatchLoadData(iDespatchID, iSaleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DespatchLoadData; the result arrives as the task's DataSet.
    ''' </summary>
    Public Function DespatchLoadDataAsync(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchLoadDataAsync
        Return MyBase.Channel.DespatchLoadDataAsync(iDespatchID, iSaleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same inputs and DataSet result as DespatchLoadData but a distinct service operation, so
    ''' moving a caller from one to the other changes which server operation runs even though the
    ''' signature does not change.
    ''' </summary>
    Public Function DespatchLoadDataNew(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchLoadDataNew
        Return MyBase.Channel.DespatchLoadDataNew(iDespatchID, iSaleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DespatchLoadDataNew.
    ''' </summary>
    Public Function DespatchLoadDataNewAsync(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchLoadDataNewAsync
        Return MyBase.Channel.DespatchLoadDataNewAsync(iDespatchID, iSaleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches sale-order data for despatch, keyed by SaleOrderID and the dealer code.
    ''' </summary>
    Public Function SaleOrderDataListForDespatch(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataListForDespatch
        Return MyBase.Channel.SaleOrderDataListForDespatch(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of SaleOrderDataListForDespatch.
    ''' </summary>
    Public Function SaleOrderDataListForDespatchAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataListForDespatchAsync
        Return MyBase.Channel.SaleOrderDataListForDespatchAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message form of the lookups call; unlike the other despatch reads, its response result is a
    ''' Byte() rather than a DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchLoadLookups(ByVal request As EmailReaderService.ws.DespatchLoadLookupsRequest) As EmailReaderService.ws.DespatchLoadLookupsResponse Implements EmailReaderService.ws.wsMainSoap.DespatchLoadLookups
        Return MyBase.Channel.DespatchLoadLookups(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that sends seven values, including a caller-built DataSet and a filter string,
    ''' and returns the raw bytes from the reply. No decoding happens here, so turning those bytes
    ''' into usable data is left entirely to the caller.
    ''' </summary>
    Public Function DespatchLoadLookups(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DespatchLoadLookupsRequest = New EmailReaderService.ws.DespatchLoadLookupsRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.blInitial = blInitial
        inValue.iSaleID = iSaleID
        ' The caller's DataSet becomes part of the request message, so the service receives its
        ' tables and rows as they stand at the moment of the call; later edits to dsSaleLocal do
        ' not reach the service.
        inValue.dsSaleLocal = dsSaleLocal
        inValue.sFilter = sFilter
        inValue.iStockSiteID = iStockSiteID
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface to the message member; a fault surfaces here, before the
        ' result is read.
        Dim retVal As EmailReaderService.ws.DespatchLoadLookupsResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchLoadLookups(inValue)
        ' Hands back the Byte() result alone and drops the response wrapper.
        Return retVal.DespatchLoadLookupsResult
    End Function
    
    ''' <summary>
    ''' Async message form of the lookups call, hidden from default IntelliSense like its blocking
    ''' twin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchLoadLookupsAsync(ByVal request As EmailReaderService.ws.DespatchLoadLookupsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchLoadLookupsResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchLoadLookupsAsync
        Return MyBase.Channel.DespatchLoadLookupsAsync(request)
    End Function
    
    ''' <summary>
    ''' Packs the same seven arguments as the blocking flat lookups overload but returns a task of
    ''' the full response; read DespatchLoadLookupsResult after awaiting.
    ''' </summary>
    Public Function DespatchLoadLookupsAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchLoadLookupsResponse)
        Dim inValue As EmailReaderService.ws.DespatchLoadLookupsRequest = New EmailReaderService.ws.DespatchLoadLookupsRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.blInitial = blInitial
        inValue.iSaleID = iSaleID
        inValue.dsSaleLocal = dsSaleLocal
        inValue.sFilter = sFilter
        inValue.iStockSiteID = iStockSiteID
        inValue.strDealerCode = strDealerCode
        ' Dispatched through the interface cast, as in the other flat async overloads, with no
        ' await.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DespatchLoadLookupsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message form of the combined lookups, inventory list and next-reference call; its result is
    ''' an Object array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference(ByVal request As EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest) As EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse Implements EmailReaderService.ws.wsMainSoap.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference
        Return MyBase.Channel.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference(request)
    End Function
    
    ''' <summary>
    ''' Takes the seven inputs of DespatchLoadLookups plus SiteID, iFulfillmentSiteID, WorkStationID
    ''' and ObjectTypeID, and returns Object(). Callers must convert each element; with Option
    ''' Strict Off those conversions can be implicit, so a wrong element type goes unnoticed until
    ''' run time.
    ''' </summary>
    Public Function DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As Object()
        Dim inValue As EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest = New EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.blInitial = blInitial
        inValue.iSaleID = iSaleID
        inValue.dsSaleLocal = dsSaleLocal
        inValue.sFilter = sFilter
        inValue.iStockSiteID = iStockSiteID
        ' Three site values sit side by side here, iStockSiteID, SiteID and iFulfillmentSiteID,
        ' all Integer; mixing them up compiles but sends the service the wrong sites.
        inValue.SiteID = SiteID
        inValue.iFulfillmentSiteID = iFulfillmentSiteID
        inValue.WorkStationID = WorkStationID
        inValue.ObjectTypeID = ObjectTypeID
        inValue.strDealerCode = strDealerCode
        ' Sent through the interface cast to the message member and on to the channel.
        Dim retVal As EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference(inValue)
        ' Returns only the Object() result from the response.
        Return retVal.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult
    End Function
    
    ''' <summary>
    ''' Async message form; the awaited response holds the Object() result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(ByVal request As EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse) Implements EmailReaderService.ws.wsMainSoap.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync
        Return MyBase.Channel.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(request)
    End Function
    
    ''' <summary>
    ''' Same eleven arguments as the blocking flat overload, returning a task of the full response
    ''' rather than the Object() array.
    ''' </summary>
    Public Function DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse)
        Dim inValue As EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest = New EmailReaderService.ws.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.blInitial = blInitial
        inValue.iSaleID = iSaleID
        inValue.dsSaleLocal = dsSaleLocal
        inValue.sFilter = sFilter
        inValue.iStockSiteID = iStockSiteID
        inValue.SiteID = SiteID
        inValue.iFulfillmentSiteID = iFulfillmentSiteID
        inValue.WorkStationID = WorkStationID
        inValue.ObjectTypeID = ObjectTypeID
        inValue.strDealerCode = strDealerCode
        ' Hands back the task from the interface call without awaiting it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' DSChanges is passed ByVal and serialized into the message, so the service's reply arrives as
    ''' a new DataSet and the caller's DSChanges is not updated in place by this call.
    ''' </summary>
    Public Function CustomerMandatoryFieldUpdate(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerMandatoryFieldUpdate
        Return MyBase.Channel.CustomerMandatoryFieldUpdate(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; after awaiting, use the returned DataSet rather than DSChanges.
    ''' </summary>
    Public Function CustomerMandatoryFieldUpdateAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerMandatoryFieldUpdateAsync
        Return MyBase.Channel.CustomerMandatoryFieldUpdateAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Channel targets for one channel and one year; iChannelID and iYear are both Integer, so
    ''' their order must hold, and both are sent as given with no range check here.
    ''' </summary>
    Public Function CompanyChannelTargetList(ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyChannelTargetList
        Return MyBase.Channel.CompanyChannelTargetList(iChannelID, iYear, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of CompanyChannelTargetList.
    ''' </summary>
    Public Function CompanyChannelTargetListAsync(ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyChannelTargetListAsync
        Return MyBase.Channel.CompanyChannelTargetListAsync(iChannelID, iYear, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves targets from a DataSet; as with the other save calls, the result is the DataSet from
    ''' the reply, not the input modified.
    ''' </summary>
    Public Function CompanyChannelTargetSave(ByVal dsCompanyChannelTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyChannelTargetSave
        Return MyBase.Channel.CompanyChannelTargetSave(dsCompanyChannelTarget, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of CompanyChannelTargetSave.
    ''' </summary>
    Public Function CompanyChannelTargetSaveAsync(ByVal dsCompanyChannelTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyChannelTargetSaveAsync
        Return MyBase.Channel.CompanyChannelTargetSaveAsync(dsCompanyChannelTarget, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean rather than a DataSet; a False reply is an ordinary return,
    ''' whereas a fault raises an exception out of this method.
    ''' </summary>
    Public Function UpdateBanking(ByVal Ds As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.UpdateBanking
        Return MyBase.Channel.UpdateBanking(Ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A task that completes with False still means the call itself succeeded; only a faulted task
    ''' signals a failed call.
    ''' </summary>
    Public Function UpdateBankingAsync(ByVal Ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.UpdateBankingAsync
        Return MyBase.Channel.UpdateBankingAsync(Ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Banking data for one BankingID.
    ''' </summary>
    Public Function BankingList(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BankingList
        Return MyBase.Channel.BankingList(BankingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of BankingList.
    ''' </summary>
    Public Function BankingListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BankingListAsync
        Return MyBase.Channel.BankingListAsync(BankingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by site rather than by banking ID; the reply DataSet is passed through unchanged.
    ''' </summary>
    Public Function LastBankingForSite(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LastBankingForSite
        Return MyBase.Channel.LastBankingForSite(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of LastBankingForSite.
    ''' </summary>
    Public Function LastBankingForSiteAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LastBankingForSiteAsync
        Return MyBase.Channel.LastBankingForSiteAsync(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Cash detail rows for one banking ID; the cheque detail call below takes the same key.
    ''' </summary>
    Public Function BankingCashDetailList(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BankingCashDetailList
        Return MyBase.Channel.BankingCashDetailList(BankingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of BankingCashDetailList.
    ''' </summary>
    Public Function BankingCashDetailListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BankingCashDetailListAsync
        Return MyBase.Channel.BankingCashDetailListAsync(BankingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Cheque counterpart of BankingCashDetailList, with the same two arguments.
    ''' </summary>
    Public Function BankingChequeDetailList(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BankingChequeDetailList
        Return MyBase.Channel.BankingChequeDetailList(BankingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of BankingChequeDetailList.
    ''' </summary>
    Public Function BankingChequeDetailListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BankingChequeDetailListAsync
        Return MyBase.Channel.BankingChequeDetailListAsync(BankingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eight arguments, including two Date values and the blFilterByDate flag. The dates are sent
    ''' whether or not the flag is set; the flag travels as its own value, so the choice to filter
    ''' is made on the service side.
    ''' </summary>
    Public Function BankingDepositsList(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BankingDepositsList
        Return MyBase.Channel.BankingDepositsList(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the same eight arguments; the four Integer filters between the dates and the
    ''' flag must stay in the order region, site, employee group, employee.
    ''' </summary>
    Public Function BankingDepositsListAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BankingDepositsListAsync
        Return MyBase.Channel.BankingDepositsListAsync(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code parameter here is named DealerCode rather than strDealerCode but sits in the
    ''' same trailing position.
    ''' </summary>
    Public Function StockAvailabilityOptionsList(ByVal ChannelID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockAvailabilityOptionsList
        Return MyBase.Channel.StockAvailabilityOptionsList(ChannelID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of StockAvailabilityOptionsList.
    ''' </summary>
    Public Function StockAvailabilityOptionsListAsync(ByVal ChannelID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockAvailabilityOptionsListAsync
        Return MyBase.Channel.StockAvailabilityOptionsListAsync(ChannelID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Needs only the dealer code.
    ''' </summary>
    Public Function Cv2AvsCheckResultTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.Cv2AvsCheckResultTypeList
        Return MyBase.Channel.Cv2AvsCheckResultTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of Cv2AvsCheckResultTypeList.
    ''' </summary>
    Public Function Cv2AvsCheckResultTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.Cv2AvsCheckResultTypeListAsync
        Return MyBase.Channel.Cv2AvsCheckResultTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Another dealer-code-only lookup.
    ''' </summary>
    Public Function SalesOrderStatusSelect(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SalesOrderStatusSelect
        Return MyBase.Channel.SalesOrderStatusSelect(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of SalesOrderStatusSelect.
    ''' </summary>
    Public Function SalesOrderStatusSelectAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SalesOrderStatusSelectAsync
        Return MyBase.Channel.SalesOrderStatusSelectAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' UserName and strDealerCode are adjacent String parameters, so swapping them compiles
    ''' silently and checks the wrong name.
    ''' </summary>
    Public Function ListDealerUserNameExists(ByVal DealerID As Integer, ByVal UserName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerUserNameExists
        Return MyBase.Channel.ListDealerUserNameExists(DealerID, UserName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ListDealerUserNameExists.
    ''' </summary>
    Public Function ListDealerUserNameExistsAsync(ByVal DealerID As Integer, ByVal UserName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerUserNameExistsAsync
        Return MyBase.Channel.ListDealerUserNameExistsAsync(DealerID, UserName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code.
    ''' </summary>
    Public Function DealerList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerList
        Return MyBase.Channel.DealerList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DealerList.
    ''' </summary>
    Public Function DealerListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerListAsync
        Return MyBase.Channel.DealerListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' SearchingDealerCode comes first and strDealerCode last, both String, with SupplierID
    ''' between; keeping that order is what keeps the two codes apart.
    ''' </summary>
    Public Function DealerSupplierInfo(ByVal SearchingDealerCode As String, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerSupplierInfo
        Return MyBase.Channel.DealerSupplierInfo(SearchingDealerCode, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DealerSupplierInfo.
    ''' </summary>
    Public Function DealerSupplierInfoAsync(ByVal SearchingDealerCode As String, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerSupplierInfoAsync
        Return MyBase.Channel.DealerSupplierInfoAsync(SearchingDealerCode, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two String codes with nothing between them, so argument order alone distinguishes
    ''' SearchingDealerCode from strDealerCode.
    ''' </summary>
    Public Function DealerInfo(ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerInfo
        Return MyBase.Channel.DealerInfo(SearchingDealerCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DealerInfo.
    ''' </summary>
    Public Function DealerInfoAsync(ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerInfoAsync
        Return MyBase.Channel.DealerInfoAsync(SearchingDealerCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A single ID plus the dealer code.
    ''' </summary>
    Public Function InsuranceStatusList(ByVal ID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InsuranceStatusList
        Return MyBase.Channel.InsuranceStatusList(ID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of InsuranceStatusList.
    ''' </summary>
    Public Function InsuranceStatusListAsync(ByVal ID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InsuranceStatusListAsync
        Return MyBase.Channel.InsuranceStatusListAsync(ID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only lookup.
    ''' </summary>
    Public Function CurrencyDenominationList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CurrencyDenominationList
        Return MyBase.Channel.CurrencyDenominationList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of CurrencyDenominationList.
    ''' </summary>
    Public Function CurrencyDenominationListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CurrencyDenominationListAsync
        Return MyBase.Channel.CurrencyDenominationListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up resolve types by their ID.
    ''' </summary>
    Public Function DiscrepancyResolveTypeList(ByVal DiscrepancyResolveTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveTypeList
        Return MyBase.Channel.DiscrepancyResolveTypeList(DiscrepancyResolveTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DiscrepancyResolveTypeList.
    ''' </summary>
    Public Function DiscrepancyResolveTypeListAsync(ByVal DiscrepancyResolveTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyResolveTypeListAsync
        Return MyBase.Channel.DiscrepancyResolveTypeListAsync(DiscrepancyResolveTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up discrepancy types by their ID.
    ''' </summary>
    Public Function DiscrepancyTypeList(ByVal DiscrepancyTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancyTypeList
        Return MyBase.Channel.DiscrepancyTypeList(DiscrepancyTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DiscrepancyTypeList.
    ''' </summary>
    Public Function DiscrepancyTypeListAsync(ByVal DiscrepancyTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancyTypeListAsync
        Return MyBase.Channel.DiscrepancyTypeListAsync(DiscrepancyTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up discrepancy sources by their ID.
    ''' </summary>
    Public Function DiscrepancySourceList(ByVal DiscrepancySourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscrepancySourceList
        Return MyBase.Channel.DiscrepancySourceList(DiscrepancySourceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of DiscrepancySourceList.
    ''' </summary>
    Public Function DiscrepancySourceListAsync(ByVal DiscrepancySourceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscrepancySourceListAsync
        Return MyBase.Channel.DiscrepancySourceListAsync(DiscrepancySourceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up trackable format types by their ID.
    ''' </summary>
    Public Function TrackableFormatTypeList(ByVal TrackableFormatTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableFormatTypeList
        Return MyBase.Channel.TrackableFormatTypeList(TrackableFormatTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of TrackableFormatTypeList.
    ''' </summary>
    Public Function TrackableFormatTypeListAsync(ByVal TrackableFormatTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableFormatTypeListAsync
        Return MyBase.Channel.TrackableFormatTypeListAsync(TrackableFormatTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ConnectionDurationID comes before GlobalConnectionDurationID; both are Integer, so a swap
    ''' compiles.
    ''' </summary>
    Public Function ConnectionDurationList(ByVal ConnectionDurationID As Integer, ByVal GlobalConnectionDurationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDurationList
        Return MyBase.Channel.ConnectionDurationList(ConnectionDurationID, GlobalConnectionDurationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ConnectionDurationList.
    ''' </summary>
    Public Function ConnectionDurationListAsync(ByVal ConnectionDurationID As Integer, ByVal GlobalConnectionDurationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDurationListAsync
        Return MyBase.Channel.ConnectionDurationListAsync(ConnectionDurationID, GlobalConnectionDurationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Argument order mirrors the duration lookup, local ID first and global ID second, although
    ''' the second name puts Global at its end here.
    ''' </summary>
    Public Function ConnectionCategoryList(ByVal ConnectionCategoryID As Integer, ByVal ConnectionCategoryGlobalID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionCategoryList
        Return MyBase.Channel.ConnectionCategoryList(ConnectionCategoryID, ConnectionCategoryGlobalID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ConnectionCategoryList.
    ''' </summary>
    Public Function ConnectionCategoryListAsync(ByVal ConnectionCategoryID As Integer, ByVal ConnectionCategoryGlobalID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionCategoryListAsync
        Return MyBase.Channel.ConnectionCategoryListAsync(ConnectionCategoryID, ConnectionCategoryGlobalID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' One InfoTypeID selects what the service maps; the reply DataSet is passed through.
    ''' </summary>
    Public Function SupplierInfoGlobalToLocalMap(ByVal InfoTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierInfoGlobalToLocalMap
        Return MyBase.Channel.SupplierInfoGlobalToLocalMap(InfoTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of SupplierInfoGlobalToLocalMap.
    ''' </summary>
    Public Function SupplierInfoGlobalToLocalMapAsync(ByVal InfoTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierInfoGlobalToLocalMapAsync
        Return MyBase.Channel.SupplierInfoGlobalToLocalMapAsync(InfoTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two Integer IDs, the duration ID before the definition ID.
    ''' </summary>
    Public Function ConnectionDefinitionDurationList(ByVal ConnectionDefinitionDurationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionDurationList
        Return MyBase.Channel.ConnectionDefinitionDurationList(ConnectionDefinitionDurationID, ConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ConnectionDefinitionDurationList.
    ''' </summary>
    Public Function ConnectionDefinitionDurationListAsync(ByVal ConnectionDefinitionDurationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionDurationListAsync
        Return MyBase.Channel.ConnectionDefinitionDurationListAsync(ConnectionDefinitionDurationID, ConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes; the DataSet returned is the service's reply, not dsChanges
    ''' updated.
    ''' </summary>
    Public Function ConnectionDurationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDurationSave
        Return MyBase.Channel.ConnectionDurationSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ConnectionDurationSave.
    ''' </summary>
    Public Function ConnectionDurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDurationSaveAsync
        Return MyBase.Channel.ConnectionDurationSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same save pattern for categories.
    ''' </summary>
    Public Function ConnectionCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionCategorySave
        Return MyBase.Channel.ConnectionCategorySave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ConnectionCategorySave.
    ''' </summary>
    Public Function ConnectionCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionCategorySaveAsync
        Return MyBase.Channel.ConnectionCategorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same save pattern for definition durations.
    ''' </summary>
    Public Function ConnectionDefinitionDurationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionDurationSave
        Return MyBase.Channel.ConnectionDefinitionDurationSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ConnectionDefinitionDurationSave.
    ''' </summary>
    Public Function ConnectionDefinitionDurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionDurationSaveAsync
        Return MyBase.Channel.ConnectionDefinitionDurationSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the service's Integer unchanged.
    ''' </summary>
    Public Function AttachProductsToConnectiondefinitionProcess(ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.AttachProductsToConnectiondefinitionProcess
        Return MyBase.Channel.AttachProductsToConnectiondefinitionProcess(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task of Integer; the value is available only after the task completes.
    ''' </summary>
    Public Function AttachProductsToConnectiondefinitionProcessAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.AttachProductsToConnectiondefinitionProcessAsync
        Return MyBase.Channel.AttachProductsToConnectiondefinitionProcessAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike most calls here, strDealerCode is not last: the order is CutoffDate, CustomerId,
    ''' strDealerCode, LastStatmentClosingBalance. The balance travels as Decimal, so this method
    ''' adds no rounding.
    ''' </summary>
    Public Function UpdateCustomerLastAccountStatmentDetails(ByVal CutoffDate As Date, ByVal CustomerId As Integer, ByVal strDealerCode As String, ByVal LastStatmentClosingBalance As Decimal) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UpdateCustomerLastAccountStatmentDetails
        Return MyBase.Channel.UpdateCustomerLastAccountStatmentDetails(CutoffDate, CustomerId, strDealerCode, LastStatmentClosingBalance)
    End Function
    
    ''' <summary>
    ''' Async twin with the same unusual argument order.
    ''' </summary>
    Public Function UpdateCustomerLastAccountStatmentDetailsAsync(ByVal CutoffDate As Date, ByVal CustomerId As Integer, ByVal strDealerCode As String, ByVal LastStatmentClosingBalance As Decimal) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UpdateCustomerLastAccountStatmentDetailsAsync
        Return MyBase.Channel.UpdateCustomerLastAccountStatmentDetailsAsync(CutoffDate, CustomerId, strDealerCode, LastStatmentClosingBalance)
    End Function
    
    ''' <summary>
    ''' First name and post code precede the dealer code, three String parameters in a row, so
    ''' argument order is the only guard against a mix-up.
    ''' </summary>
    Public Function CustomerNameAndPostCodeValidate(ByVal sFirstName As String, ByVal sPostCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerNameAndPostCodeValidate
        Return MyBase.Channel.CustomerNameAndPostCodeValidate(sFirstName, sPostCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of CustomerNameAndPostCodeValidate.
    ''' </summary>
    Public Function CustomerNameAndPostCodeValidateAsync(ByVal sFirstName As String, ByVal sPostCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerNameAndPostCodeValidateAsync
        Return MyBase.Channel.CustomerNameAndPostCodeValidateAsync(sFirstName, sPostCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' MenuPage and strDealerCode are both String and passed positionally.
    ''' </summary>
    Public Function ApplicationMenuList(ByVal MenuPage As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ApplicationMenuList
        Return MyBase.Channel.ApplicationMenuList(MenuPage, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ApplicationMenuList.
    ''' </summary>
    Public Function ApplicationMenuListAsync(ByVal MenuPage As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ApplicationMenuListAsync
        Return MyBase.Channel.ApplicationMenuListAsync(MenuPage, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only lookup returning the service's DataSet.
    ''' </summary>
    Public Function OverReceivePolicyList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.OverReceivePolicyList
        Return MyBase.Channel.OverReceivePolicyList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of OverReceivePolicyList.
    ''' </summary>
    Public Function OverReceivePolicyListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.OverReceivePolicyListAsync
        Return MyBase.Channel.OverReceivePolicyListAsync(strDealerCode)
    End Function
    
End Class
