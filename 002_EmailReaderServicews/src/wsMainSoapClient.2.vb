' Gives callers a typed client for a SOAP service contract: each of its eleven operations is
' offered as a blocking method and an Async method, and every call ends on the channel proxy that
' the WCF ClientBase base class exposes as MyBase.Channel. Eight operations exchange request and
' response message objects. For these, a member bound by Implements and hidden from IntelliSense
' forwards the message unchanged. Alongside it, a public overload takes flat arguments, copies
' them into a new request and calls that member through a cast of Me to the contract interface;
' the blocking form then returns the single result property. The other three operations take and
' return plain values, so their public methods implement the contract directly and pass the
' arguments straight through. Apart from what ClientBase keeps, the class holds no state, and no
' method here needs another to run first.
Option Strict On
Option Explicit On


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Interface member for the RetailSaleConnectionWizardLookupByteList operation. Its name
    ''' differs from the operation's, and it is the Implements clause, not the name, that binds it
    ''' to the contract. EditorBrowsableState.Advanced keeps it out of IntelliSense by default,
    ''' which points callers to the flat overload while leaving it callable by code that already
    ''' holds a request object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_RetailSaleConnectionWizardLookupByteList(ByVal request As EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListRequest) As EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListResponse Implements EmailReaderService.ws.wsMainSoap.RetailSaleConnectionWizardLookupByteList
        ' Hands the request to the channel proxy that ClientBase supplies, and the client opens
        ' itself on the first call if it was not opened earlier. Serialization, transport and SOAP
        ' faults all happen inside that proxy. A service-side fault therefore reaches the caller
        ' as a FaultException, and a broken connection as a CommunicationException or
        ' TimeoutException, after which this ClientBase instance can be left faulted and unfit for
        ' further calls.
        Return MyBase.Channel.RetailSaleConnectionWizardLookupByteList(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that keeps the message object out of sight. The dealer code is the only
    ''' input; it is copied into a fresh request, and the Byte() payload is taken out of the
    ''' response. A Nothing dealer code is passed on without any check here.
    ''' </summary>
    Public Function RetailSaleConnectionWizardLookupByteList(ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListRequest = New EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListRequest()
        inValue.strDealerCode = strDealerCode
        ' The cast to the contract interface makes the call dispatch to the Implements member
        ' above rather than straight to the channel. Anything later added to that member therefore
        ' also applies to this overload.
        Dim retVal As EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).RetailSaleConnectionWizardLookupByteList(inValue)
        ' The response wrapper is discarded once its result property has been read, so the caller
        ' gets a bare Byte() whose layout is decided by the service, not by this class.
        Return retVal.RetailSaleConnectionWizardLookupByteListResult
    End Function
    
    ''' <summary>
    ''' Task-returning counterpart of the interface member above. Its Implements clause binds it to
    ''' the contract's Async operation, and it is hidden from IntelliSense in the same way.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_RetailSaleConnectionWizardLookupByteListAsync(ByVal request As EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListResponse) Implements EmailReaderService.ws.wsMainSoap.RetailSaleConnectionWizardLookupByteListAsync
        ' Returns the channel's task without awaiting it, so completion and the result arrive
        ' through that task.
        Return MyBase.Channel.RetailSaleConnectionWizardLookupByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this returns a Task of the whole response wrapper rather than
    ''' Byte(). After awaiting, the caller must read RetailSaleConnectionWizardLookupByteListResult
    ''' itself, so moving a caller from one form to the other changes the type it receives.
    ''' </summary>
    Public Function RetailSaleConnectionWizardLookupByteListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListResponse)
        Dim inValue As EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListRequest = New EmailReaderService.ws.RetailSaleConnectionWizardLookupByteListRequest()
        inValue.strDealerCode = strDealerCode
        ' There is no Await here: the method returns as soon as the interface member hands back
        ' the channel's task, and the unwrapping done by the blocking form is left to the caller.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).RetailSaleConnectionWizardLookupByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Unlike the first operation, this interface member has the same name as the flat overload
    ''' below. VB overload resolution tells them apart by their parameters: one request object
    ''' versus four Integers and a String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TrackableItemByteList(ByVal request As EmailReaderService.ws.TrackableItemByteListRequest) As EmailReaderService.ws.TrackableItemByteListResponse Implements EmailReaderService.ws.wsMainSoap.TrackableItemByteList
        Return MyBase.Channel.TrackableItemByteList(request)
    End Function
    
    ''' <summary>
    ''' Four Integer identifiers and the dealer code go into one request. Because the four are all
    ''' Integer, swapping two of them at a call site still compiles and quietly queries a different
    ''' combination; passing them by name, as in SiteID:=3, avoids that. A 0 is sent as 0, and
    ''' nothing here treats it as a missing value.
    ''' </summary>
    Public Function TrackableItemByteList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.TrackableItemByteListRequest = New EmailReaderService.ws.TrackableItemByteListRequest()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.strDealerCode = strDealerCode
        ' Both overloads carry the same name, and the cast to the interface makes the call go
        ' through the contract member. Overload resolution by the request parameter type would
        ' reach the same member; the cast keeps the path uniform with the other operations.
        Dim retVal As EmailReaderService.ws.TrackableItemByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemByteList(inValue)
        ' Returns the raw Byte() result, and decoding it is left to the caller.
        Return retVal.TrackableItemByteListResult
    End Function
    
    ''' <summary>
    ''' Async interface member for the trackable item query; it forwards the request message and the
    ''' channel's task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function TrackableItemByteListAsync(ByVal request As EmailReaderService.ws.TrackableItemByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemByteListResponse) Implements EmailReaderService.ws.wsMainSoap.TrackableItemByteListAsync
        Return MyBase.Channel.TrackableItemByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the request field for field like the blocking overload, but returns a Task of
    ''' TrackableItemByteListResponse, so the awaited value must be unwrapped through
    ''' TrackableItemByteListResult.
    ''' </summary>
    Public Function TrackableItemByteListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TrackableItemByteListResponse)
        Dim inValue As EmailReaderService.ws.TrackableItemByteListRequest = New EmailReaderService.ws.TrackableItemByteListRequest()
        inValue.SiteID = SiteID
        inValue.LocationID = LocationID
        inValue.ProductID = ProductID
        inValue.ItemStatusID = ItemStatusID
        inValue.strDealerCode = strDealerCode
        ' The cast routes to the Async interface member above, which returns the channel's task as
        ' it is.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TrackableItemByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Interface member for the sale save operation; it forwards the request message to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SaleOrderRetailSaveByte(ByVal request As EmailReaderService.ws.SaleOrderRetailSaveByteRequest) As EmailReaderService.ws.SaleOrderRetailSaveByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSaveByte
        Return MyBase.Channel.SaleOrderRetailSaveByte(request)
    End Function
    
    ''' <summary>
    ''' Eleven inputs travel in one request: two byte arrays, four Boolean flags, four Integer
    ''' identifiers and the dealer code. The reply is a DataSet rather than bytes. No combination is
    ''' checked here; for example, bIsSaleReturn = False with a non-zero
    ''' iOriginalSaleOrderIDForReturnSale is sent exactly as given, and what the service makes of it
    ''' is decided on its side.
    ''' </summary>
    Public Function SaleOrderRetailSaveByte(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleOrderRetailSaveByteRequest = New EmailReaderService.ws.SaleOrderRetailSaveByteRequest()
        ' The two arrays are assigned without any check, so Nothing or an empty array goes into
        ' the request with no error raised here.
        inValue.bytChanges = bytChanges
        inValue.bytInvoiceChanges = bytInvoiceChanges
        inValue.bIsLayawaySale = bIsLayawaySale
        inValue.bIsSaleReturn = bIsSaleReturn
        inValue.iLoginSiteID = iLoginSiteID
        inValue.iLoginEmployeeID = iLoginEmployeeID
        inValue.iWorkstationID = iWorkstationID
        inValue.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
        inValue.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        inValue.strDealerCode = strDealerCode
        ' Blocking round trip. It does not return until the service replies or the binding's send
        ' timeout expires, and the result is unwrapped on the next line.
        Dim retVal As EmailReaderService.ws.SaleOrderRetailSaveByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderRetailSaveByte(inValue)
        ' Returns the DataSet held by the response; the tables it contains are determined by the
        ' service.
        Return retVal.SaleOrderRetailSaveByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SaleOrderRetailSaveByteAsync(ByVal request As EmailReaderService.ws.SaleOrderRetailSaveByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderRetailSaveByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSaveByteAsync
        Return MyBase.Channel.SaleOrderRetailSaveByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes the same eleven inputs in the same order as the blocking overload, but the Task
    ''' carries the whole SaleOrderRetailSaveByteResponse, and the DataSet sits in its
    ''' SaleOrderRetailSaveByteResult.
    ''' </summary>
    Public Function SaleOrderRetailSaveByteAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderRetailSaveByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderRetailSaveByteRequest = New EmailReaderService.ws.SaleOrderRetailSaveByteRequest()
        inValue.bytChanges = bytChanges
        inValue.bytInvoiceChanges = bytInvoiceChanges
        inValue.bIsLayawaySale = bIsLayawaySale
        inValue.bIsSaleReturn = bIsSaleReturn
        inValue.iLoginSiteID = iLoginSiteID
        inValue.iLoginEmployeeID = iLoginEmployeeID
        inValue.iWorkstationID = iWorkstationID
        inValue.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
        inValue.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        inValue.strDealerCode = strDealerCode
        ' Returns without awaiting. A caller that starts this and never awaits or inspects the
        ' task will not observe a failed save.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderRetailSaveByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Interface member for the InitDataByteList operation; it forwards the request message
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function InitDataByteList(ByVal request As EmailReaderService.ws.InitDataByteListRequest) As EmailReaderService.ws.InitDataByteListResponse Implements EmailReaderService.ws.wsMainSoap.InitDataByteList
        Return MyBase.Channel.InitDataByteList(request)
    End Function
    
    ''' <summary>
    ''' Packs the employee, site and application identifiers plus the dealer code into one request,
    ''' and returns the Byte() payload. The three Integers sit next to each other, so passing them
    ''' out of order still compiles.
    ''' </summary>
    Public Function InitDataByteList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InitDataByteListRequest = New EmailReaderService.ws.InitDataByteListRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface member like the other wrapped operations, then reads
        ' InitDataByteListResult on the next line.
        Dim retVal As EmailReaderService.ws.InitDataByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InitDataByteList(inValue)
        Return retVal.InitDataByteListResult
    End Function
    
    ''' <summary>
    ''' Async interface member for InitDataByteList; it returns the channel's task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function InitDataByteListAsync(ByVal request As EmailReaderService.ws.InitDataByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitDataByteListResponse) Implements EmailReaderService.ws.wsMainSoap.InitDataByteListAsync
        Return MyBase.Channel.InitDataByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking form but returns the Task of
    ''' InitDataByteListResponse, whose InitDataByteListResult the caller reads after awaiting.
    ''' </summary>
    Public Function InitDataByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitDataByteListResponse)
        Dim inValue As EmailReaderService.ws.InitDataByteListRequest = New EmailReaderService.ws.InitDataByteListRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        ' No Await: the request is complete before this line, and the task is returned as soon as
        ' it exists.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InitDataByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This operation has no message wrapper. The contract takes the DataSet and the dealer code as
    ''' plain parameters and returns an Integer, so this public method carries the Implements clause
    ''' itself and passes both arguments straight to the channel, with nothing to build or unwrap.
    ''' </summary>
    Public Function SaveNetworkIntegTransaction(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveNetworkIntegTransaction
        Return MyBase.Channel.SaveNetworkIntegTransaction(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Async form here returns Task(Of Integer) directly, unlike the wrapped operations, whose
    ''' Async overloads hand back a response object that still has to be unwrapped.
    ''' </summary>
    Public Function SaveNetworkIntegTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveNetworkIntegTransactionAsync
        Return MyBase.Channel.SaveNetworkIntegTransactionAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Interface member for the Byte form of the pending-connections search; it forwards the
    ''' request message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchEquipmentPendingConnectionsByte(ByVal request As EmailReaderService.ws.SearchEquipmentPendingConnectionsByteRequest) As EmailReaderService.ws.SearchEquipmentPendingConnectionsByteResponse Implements EmailReaderService.ws.wsMainSoap.SearchEquipmentPendingConnectionsByte
        Return MyBase.Channel.SearchEquipmentPendingConnectionsByte(request)
    End Function
    
    ''' <summary>
    ''' All three Date parameters, and both disconnected dates, are value types. Passing Nothing
    ''' sends Date.MinValue (midnight on 1 January 0001), not an empty value. In the same way,
    ''' Integer IDs become 0 and AllConnection and bOnlyDespatchedConnection become False.
    ''' cCalritroAuthentication goes into the request with no null check. The dealer parameter
    ''' is DealerCode here, not strDealerCode as in most other operations.
    ''' </summary>
    Public Function SearchEquipmentPendingConnectionsByte(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.SearchEquipmentPendingConnectionsByteRequest = New EmailReaderService.ws.SearchEquipmentPendingConnectionsByteRequest()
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
        inValue.NetworkStatusID = NetworkStatusID
        ' Blocking call through the interface member; the next line takes the Byte() from
        ' SearchEquipmentPendingConnectionsByteResult.
        Dim retVal As EmailReaderService.ws.SearchEquipmentPendingConnectionsByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SearchEquipmentPendingConnectionsByte(inValue)
        Return retVal.SearchEquipmentPendingConnectionsByteResult
    End Function
    
    ''' <summary>
    ''' Async interface member for the Byte form of the search; it returns the channel's task as it
    ''' is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchEquipmentPendingConnectionsByteAsync(ByVal request As EmailReaderService.ws.SearchEquipmentPendingConnectionsByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchEquipmentPendingConnectionsByteResponse) Implements EmailReaderService.ws.wsMainSoap.SearchEquipmentPendingConnectionsByteAsync
        Return MyBase.Channel.SearchEquipmentPendingConnectionsByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes the same eighteen parameters in the same order as the blocking form, with the same
    ''' value-type defaults, but returns the Task of the response wrapper instead of Byte().
    ''' </summary>
    Public Function SearchEquipmentPendingConnectionsByteAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchEquipmentPendingConnectionsByteResponse)
        Dim inValue As EmailReaderService.ws.SearchEquipmentPendingConnectionsByteRequest = New EmailReaderService.ws.SearchEquipmentPendingConnectionsByteRequest()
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
        inValue.NetworkStatusID = NetworkStatusID
        ' The awaited response must be unwrapped through
        ' SearchEquipmentPendingConnectionsByteResult by the caller.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchEquipmentPendingConnectionsByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Interface member for the DataSet form of the pending-connections search. Its request and
    ''' response types are separate from those of the Byte form, although the fields filled below
    ''' match them one to one.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchEquipmentPendingConnections(ByVal request As EmailReaderService.ws.SearchEquipmentPendingConnectionsRequest) As EmailReaderService.ws.SearchEquipmentPendingConnectionsResponse Implements EmailReaderService.ws.wsMainSoap.SearchEquipmentPendingConnections
        Return MyBase.Channel.SearchEquipmentPendingConnections(request)
    End Function
    
    ''' <summary>
    ''' Takes the same eighteen inputs as SearchEquipmentPendingConnectionsByte, in the same order
    ''' and with the same value-type defaults, but the reply is a DataSet. The two overloads share a
    ''' parameter list and no code, so a field added to one request type is not picked up by the
    ''' other unless both are edited.
    ''' </summary>
    Public Function SearchEquipmentPendingConnections(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SearchEquipmentPendingConnectionsRequest = New EmailReaderService.ws.SearchEquipmentPendingConnectionsRequest()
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
        inValue.NetworkStatusID = NetworkStatusID
        ' Blocking call through the interface member; the DataSet comes from
        ' SearchEquipmentPendingConnectionsResult on the next line.
        Dim retVal As EmailReaderService.ws.SearchEquipmentPendingConnectionsResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SearchEquipmentPendingConnections(inValue)
        Return retVal.SearchEquipmentPendingConnectionsResult
    End Function
    
    ''' <summary>
    ''' Async interface member for the DataSet search; it forwards the request and returns the
    ''' channel's task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchEquipmentPendingConnectionsAsync(ByVal request As EmailReaderService.ws.SearchEquipmentPendingConnectionsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchEquipmentPendingConnectionsResponse) Implements EmailReaderService.ws.wsMainSoap.SearchEquipmentPendingConnectionsAsync
        Return MyBase.Channel.SearchEquipmentPendingConnectionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the request exactly as the blocking DataSet overload does, but hands back the Task of
    ''' SearchEquipmentPendingConnectionsResponse for the caller to await and unwrap.
    ''' </summary>
    Public Function SearchEquipmentPendingConnectionsAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchEquipmentPendingConnectionsResponse)
        Dim inValue As EmailReaderService.ws.SearchEquipmentPendingConnectionsRequest = New EmailReaderService.ws.SearchEquipmentPendingConnectionsRequest()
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
        inValue.NetworkStatusID = NetworkStatusID
        ' Returns without awaiting, so the DataSet is only available once the caller awaits the
        ' task and reads SearchEquipmentPendingConnectionsResult.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchEquipmentPendingConnectionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Unwrapped operation like SaveNetworkIntegTransaction. The connection ID, the flag and the
    ''' dealer code go straight to the channel, and the Integer reply is returned as it is. False
    ''' for bEquipmentPending is sent as False, not as an absent value.
    ''' </summary>
    Public Function UpdateEquipmentPendingStatus(ByVal ConnectionID As Integer, ByVal bEquipmentPending As Boolean, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.UpdateEquipmentPendingStatus
        Return MyBase.Channel.UpdateEquipmentPendingStatus(ConnectionID, bEquipmentPending, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Integer) comes straight from the channel, with no response object to unwrap.
    ''' </summary>
    Public Function UpdateEquipmentPendingStatusAsync(ByVal ConnectionID As Integer, ByVal bEquipmentPending As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.UpdateEquipmentPendingStatusAsync
        Return MyBase.Channel.UpdateEquipmentPendingStatusAsync(ConnectionID, bEquipmentPending, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Another unwrapped operation. sProductID is a String, not an Integer, so this method puts no
    ''' constraint on its format, and the DataSet reply is returned unchanged.
    ''' </summary>
    Public Function MultipleListProductSupplier(ByVal sProductID As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MultipleListProductSupplier
        Return MyBase.Channel.MultipleListProductSupplier(sProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task(Of DataSet) directly, without awaiting.
    ''' </summary>
    Public Function MultipleListProductSupplierAsync(ByVal sProductID As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MultipleListProductSupplierAsync
        Return MyBase.Channel.MultipleListProductSupplierAsync(sProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The message types for this operation are ProductSearchChannelByteWithConnectionType for the
    ''' request and ProductSearchChannelByteWithConnectionType1 for the response. They do not follow
    ''' the OperationRequest and OperationResponse pattern of the earlier operations, and the result
    ''' property is named after the message, not the method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProductSearchChannelByte(ByVal request As EmailReaderService.ws.ProductSearchChannelByteWithConnectionType) As EmailReaderService.ws.ProductSearchChannelByteWithConnectionType1 Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByte
        Return MyBase.Channel.ProductSearchChannelByte(request)
    End Function
    
    ''' <summary>
    ''' Thirty-nine positional parameters are copied one by one into the request. Many neighbouring
    ''' ones share the Integer type, so a call that shifts or swaps two arguments still compiles and
    ''' searches on the wrong criteria; naming them, as in iSiteID:=5, guards against that. The
    ''' method applies no defaults of its own, and every Integer is sent as the number the caller
    ''' passed, 0 included.
    ''' </summary>
    Public Function ProductSearchChannelByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByteWithConnectionType = New EmailReaderService.ws.ProductSearchChannelByteWithConnectionType()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        ' bActive is declared Integer, so, unlike IsSharerTariff and bprepay, it is not limited to
        ' two states, and whatever number is passed is sent unchanged.
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.SearchType = SearchType
        inValue.ChannelID = ChannelID
        inValue.StockSiteID = StockSiteID
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        ' DateFrom and DateTo are Date values, so a caller with no date range still sends a date.
        ' Left at their default they carry Date.MinValue, and whether that disables the filter is
        ' up to the service.
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.bprepay = bprepay
        ' The cast routes through the interface member, which returns
        ' ProductSearchChannelByteWithConnectionType1, the response message.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelByteWithConnectionType1 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannelByte(inValue)
        ' The Byte() lives in ProductSearchChannelByteWithConnectionTypeResult, and the response
        ' object is dropped after this read.
        Return retVal.ProductSearchChannelByteWithConnectionTypeResult
    End Function
    
    ''' <summary>
    ''' Async interface member for the Byte product search; it forwards the request message and
    ''' returns the channel's task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProductSearchChannelByteAsync(ByVal request As EmailReaderService.ws.ProductSearchChannelByteWithConnectionType) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByteWithConnectionType1) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByteAsync
        Return MyBase.Channel.ProductSearchChannelByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the request exactly as the blocking Byte overload does, with the same thirty-nine
    ''' parameters in the same order, but returns the Task of
    ''' ProductSearchChannelByteWithConnectionType1.
    ''' </summary>
    Public Function ProductSearchChannelByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByteWithConnectionType1)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByteWithConnectionType = New EmailReaderService.ws.ProductSearchChannelByteWithConnectionType()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.SearchType = SearchType
        inValue.ChannelID = ChannelID
        inValue.StockSiteID = StockSiteID
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.bprepay = bprepay
        ' No Await: the caller receives the task and must read
        ' ProductSearchChannelByteWithConnectionTypeResult after it completes.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannelByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Interface member for the DataSet form of the product search, using the
    ''' ProductSearchChannelWithConnectionType request and ProductSearchChannelWithConnectionType1
    ''' response messages.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProductSearchChannel(ByVal request As EmailReaderService.ws.ProductSearchChannelWithConnectionType) As EmailReaderService.ws.ProductSearchChannelWithConnectionType1 Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannel
        Return MyBase.Channel.ProductSearchChannel(request)
    End Function
    
    ''' <summary>
    ''' Takes the same thirty-nine parameters, in the same order and with the same types, as
    ''' ProductSearchChannelByte, but builds a ProductSearchChannelWithConnectionType request and
    ''' returns a DataSet. The two searches share no code, so their parameter lists only stay
    ''' identical if each is edited.
    ''' </summary>
    Public Function ProductSearchChannel(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductSearchChannelWithConnectionType = New EmailReaderService.ws.ProductSearchChannelWithConnectionType()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.SearchType = SearchType
        inValue.ChannelID = ChannelID
        inValue.StockSiteID = StockSiteID
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.bprepay = bprepay
        ' Blocking call through the interface member, which returns the
        ' ProductSearchChannelWithConnectionType1 response.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelWithConnectionType1 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannel(inValue)
        ' Returns ProductSearchChannelWithConnectionTypeResult, the DataSet form of the same
        ' search.
        Return retVal.ProductSearchChannelWithConnectionTypeResult
    End Function
    
    ''' <summary>
    ''' Async interface member for the DataSet product search; it returns the channel's task
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProductSearchChannelAsync(ByVal request As EmailReaderService.ws.ProductSearchChannelWithConnectionType) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelWithConnectionType1) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelAsync
        Return MyBase.Channel.ProductSearchChannelAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking DataSet overload but hands back the Task of the
    ''' response message, leaving the unwrapping to the caller.
    ''' </summary>
    Public Function ProductSearchChannelAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelWithConnectionType1)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelWithConnectionType = New EmailReaderService.ws.ProductSearchChannelWithConnectionType()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.SearchType = SearchType
        inValue.ChannelID = ChannelID
        inValue.StockSiteID = StockSiteID
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.bprepay = bprepay
        ' Returns without awaiting, so the DataSet is only reachable through
        ' ProductSearchChannelWithConnectionTypeResult once the caller awaits the task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannelAsync(inValue)
    End Function
    
End Class
