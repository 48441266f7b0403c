' Client-side proxy for a SOAP web service: each public method sends one operation over the WCF
' channel that System.ServiceModel.ClientBase manages and hands back the reply. Most operations
' come as a pair, a blocking method that returns the result and a Task-returning method for
' asynchronous use, and both go to the same MyBase.Channel. For a few operations the contract
' works with request and response message objects. Those operations get extra overloads that take
' plain parameters, build the request, call through the wsMainSoap interface and unwrap the
' result. Every method uses the one channel owned by the base class, so a channel that faults on
' one call stays faulted for every later call on the same client instance.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocking convenience overload with no Implements clause, so it can be reached only through
    ''' the class type, not through a wsMainSoap reference. It copies its six arguments into a fresh
    ''' request object, sends it, and returns just the byte array from the response, dropping the
    ''' wrapper.
    ''' </summary>
    Public Function SupplierCreditNotePendingListForManagerByte(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer) As Byte()
        ' A new request object is built for each call, so nothing from one call's arguments
        ' carries into the next; the proxy keeps no per-call fields of its own.
        Dim inValue As EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteRequest = New EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteRequest()
        inValue.iLoggedinSite = iLoggedinSite
        inValue.strDealerCode = strDealerCode
        inValue.sSupplierReturnRef = sSupplierReturnRef
        inValue.sDespatchRef = sDespatchRef
        inValue.iSupplierID = iSupplierID
        inValue.iStatusID = iStatusID
        ' Casting Me to the contract interface routes the call to the member that implements the
        ' request-object form of this operation, which in turn forwards to the channel. A SOAP
        ' fault or transport error is thrown from this line and is not caught anywhere in the
        ' method.
        Dim retVal As EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SupplierCreditNotePendingListForManagerByte(inValue)
        ' Only the result field of the response is returned; a caller that wants the whole
        ' response object must call through the interface with a request object instead.
        Return retVal.SupplierCreditNotePendingListForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Implements the contract's asynchronous member directly and forwards the caller's request
    ''' object unchanged to the channel. EditorBrowsableState.Advanced keeps it out of the default
    ''' IntelliSense listings in Visual Studio, which points callers to the parameter-list overload
    ''' below; it changes nothing at run time.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierCreditNotePendingListForManagerByteAsync(ByVal request As EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePendingListForManagerByteAsync
        ' The Task comes straight from the channel without being awaited here, so its completion,
        ' its result and any failure are seen only by the caller, who must await or otherwise
        ' observe it.
        Return MyBase.Channel.SupplierCreditNotePendingListForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Mirrors the blocking overload above, but returns a Task of the whole response object rather
    ''' than the byte array. After awaiting, the caller reads
    ''' SupplierCreditNotePendingListForManagerByteResult itself.
    ''' </summary>
    Public Function SupplierCreditNotePendingListForManagerByteAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteRequest = New EmailReaderService.ws.SupplierCreditNotePendingListForManagerByteRequest()
        inValue.iLoggedinSite = iLoggedinSite
        inValue.strDealerCode = strDealerCode
        inValue.sSupplierReturnRef = sSupplierReturnRef
        inValue.sDespatchRef = sDespatchRef
        inValue.iSupplierID = iSupplierID
        inValue.iStatusID = iStatusID
        ' Goes through the interface so that the call lands on the Implements member above, giving
        ' both asynchronous overloads one path to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SupplierCreditNotePendingListForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plain pass-through: the arguments go to the channel in the same positional order, and the
    ''' DataSet returned is the one deserialized from the reply. No checks are made on the client
    ''' side, so a Nothing dealer code is passed on unchecked.
    ''' </summary>
    Public Function SupplierCreditNotePendingList(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePendingList
        Return MyBase.Channel.SupplierCreditNotePendingList(iLoggedinSite, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of DataSet) directly, so unlike the message-object operations there is no
    ''' response wrapper to unwrap after awaiting.
    ''' </summary>
    Public Function SupplierCreditNotePendingListAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePendingListAsync
        Return MyBase.Channel.SupplierCreditNotePendingListAsync(iLoggedinSite, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three Integer parameters sit side by side, so swapping SupplierCredtiNoteID, SupplierID and
    ''' SiteID in a positional call still compiles. Named arguments such as SiteID:=... avoid that.
    ''' Callers who use named arguments depend on the parameter names as spelled, so renaming one
    ''' breaks them.
    ''' </summary>
    Public Function SupplierCreditNoteSelect(ByVal SupplierCredtiNoteID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSelect
        Return MyBase.Channel.SupplierCreditNoteSelect(SupplierCredtiNoteID, SupplierID, SiteID, strDealerCode)
    End Function
    
    Public Function SupplierCreditNoteSelectAsync(ByVal SupplierCredtiNoteID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSelectAsync
        Return MyBase.Channel.SupplierCreditNoteSelectAsync(SupplierCredtiNoteID, SupplierID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is serialized into the request as it stands. The server's answer comes back as a
    ''' separate DataSet, so the caller's set is not refreshed by this call; use or merge the
    ''' returned set to see the server-side values.
    ''' </summary>
    Public Function SupplierCreditNoteSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSave
        Return MyBase.Channel.SupplierCreditNoteSave(dsChanges, strDealerCode)
    End Function
    
    Public Function SupplierCreditNoteSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSaveAsync
        Return MyBase.Channel.SupplierCreditNoteSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reference may be Nothing or any string; the proxy forwards it and SupplierID without
    ''' interpreting them and leaves all matching rules to the service.
    ''' </summary>
    Public Function SupplierCreditNoteSearch(ByVal Reference As String, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSearch
        Return MyBase.Channel.SupplierCreditNoteSearch(Reference, SupplierID, strDealerCode)
    End Function
    
    Public Function SupplierCreditNoteSearchAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSearchAsync
        Return MyBase.Channel.SupplierCreditNoteSearchAsync(Reference, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same as SupplierCreditNoteSearch, with TrackableNo inserted before strDealerCode. Reference
    ''' and TrackableNo are both String, so swapping them in a positional call compiles without any
    ''' warning.
    ''' </summary>
    Public Function SupplierCreditNoteSearchWithTRNo(ByVal Reference As String, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSearchWithTRNo
        Return MyBase.Channel.SupplierCreditNoteSearchWithTRNo(Reference, SupplierID, TrackableNo, strDealerCode)
    End Function
    
    Public Function SupplierCreditNoteSearchWithTRNoAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSearchWithTRNoAsync
        Return MyBase.Channel.SupplierCreditNoteSearchWithTRNoAsync(Reference, SupplierID, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Five arguments are passed positionally in declared order. Reference and DespatchRef are both
    ''' String, and SupplierID and SiteID are both Integer, so call sites must stay in line with
    ''' this order whenever the contract changes.
    ''' </summary>
    Public Function SupplierCreditNoteSearchExport(ByVal Reference As String, ByVal SupplierID As Integer, ByVal DespatchRef As String, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSearchExport
        Return MyBase.Channel.SupplierCreditNoteSearchExport(Reference, SupplierID, DespatchRef, SiteID, strDealerCode)
    End Function
    
    Public Function SupplierCreditNoteSearchExportAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal DespatchRef As String, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSearchExportAsync
        Return MyBase.Channel.SupplierCreditNoteSearchExportAsync(Reference, SupplierID, DespatchRef, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ds carries the rows, and LogedInEmployeeID and SupplierID travel as separate Integers beside
    ''' it. The returned DataSet is a new object built from the reply, not ds updated in place.
    ''' </summary>
    Public Function SupplierCreditNoteSaveImport(ByVal ds As System.Data.DataSet, ByVal LogedInEmployeeID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSaveImport
        Return MyBase.Channel.SupplierCreditNoteSaveImport(ds, LogedInEmployeeID, SupplierID, strDealerCode)
    End Function
    
    Public Function SupplierCreditNoteSaveImportAsync(ByVal ds As System.Data.DataSet, ByVal LogedInEmployeeID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteSaveImportAsync
        Return MyBase.Channel.SupplierCreditNoteSaveImportAsync(ds, LogedInEmployeeID, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The result is a DataSet, not a Boolean. The proxy does not inspect it, so callers must read
    ''' its contents to learn the outcome for sReference.
    ''' </summary>
    Public Function SupplierCreditNoteReferenceValidation(ByVal sReference As String, ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteReferenceValidation
        Return MyBase.Channel.SupplierCreditNoteReferenceValidation(sReference, iSupplierCreditNoteID, strDealerCode)
    End Function
    
    Public Function SupplierCreditNoteReferenceValidationAsync(ByVal sReference As String, ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNoteReferenceValidationAsync
        Return MyBase.Channel.SupplierCreditNoteReferenceValidationAsync(sReference, iSupplierCreditNoteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only iSupplierCreditNoteID and strDealerCode; the returned DataSet is handed back
    ''' without any shaping on the client side.
    ''' </summary>
    Public Function SupplierCreditNotePrintSelect(ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePrintSelect
        Return MyBase.Channel.SupplierCreditNotePrintSelect(iSupplierCreditNoteID, strDealerCode)
    End Function
    
    Public Function SupplierCreditNotePrintSelectAsync(ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCreditNotePrintSelectAsync
        Return MyBase.Channel.SupplierCreditNotePrintSelectAsync(iSupplierCreditNoteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of this operation and the member that satisfies the interface; the
    ''' parameter-list overload below reaches it by casting to wsMainSoap.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MessageComposeSelect_Secure(ByVal request As EmailReaderService.ws.MessageComposeSelect_SecureRequest) As EmailReaderService.ws.MessageComposeSelect_SecureResponse Implements EmailReaderService.ws.wsMainSoap.MessageComposeSelect_Secure
        Return MyBase.Channel.MessageComposeSelect_Secure(request)
    End Function
    
    ''' <summary>
    ''' Bundles the authentication object, MessageID and the dealer code into one request, sends it
    ''' through the interface and returns only the DataSet result. The authentication object goes
    ''' into the request exactly as the caller supplied it; the proxy neither creates one nor checks
    ''' it.
    ''' </summary>
    Public Function MessageComposeSelect_Secure(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal MessageID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.MessageComposeSelect_SecureRequest = New EmailReaderService.ws.MessageComposeSelect_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.MessageID = MessageID
        inValue.strDealerCode = strDealerCode
        ' Blocks until the reply arrives. If the channel's configured timeout expires first, this
        ' line throws and nothing is returned.
        Dim retVal As EmailReaderService.ws.MessageComposeSelect_SecureResponse = CType(Me,EmailReaderService.ws.wsMainSoap).MessageComposeSelect_Secure(inValue)
        Return retVal.MessageComposeSelect_SecureResult
    End Function
    
    ''' <summary>
    ''' Hidden from the default IntelliSense listings like the other request-object members; it
    ''' hands the caller's request to the channel untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MessageComposeSelect_SecureAsync(ByVal request As EmailReaderService.ws.MessageComposeSelect_SecureRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.MessageComposeSelect_SecureResponse) Implements EmailReaderService.ws.wsMainSoap.MessageComposeSelect_SecureAsync
        Return MyBase.Channel.MessageComposeSelect_SecureAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, the Task yields the full MessageComposeSelect_SecureResponse,
    ''' so read MessageComposeSelect_SecureResult from it after awaiting.
    ''' </summary>
    Public Function MessageComposeSelect_SecureAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal MessageID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.MessageComposeSelect_SecureResponse)
        Dim inValue As EmailReaderService.ws.MessageComposeSelect_SecureRequest = New EmailReaderService.ws.MessageComposeSelect_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.MessageID = MessageID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).MessageComposeSelect_SecureAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Twelve positional parameters, with four Booleans in a row (bNonExpired, bUnRead,
    ''' bNonIgnored, bSent), so a misordered call compiles silently and named arguments are the
    ''' practical guard. FromDate and ToDate are Date values and cannot be Nothing: passing Nothing
    ''' yields Date.MinValue.
    ''' </summary>
    Public Function MessageSearchSelect(ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MessageSearchSelect
        Return MyBase.Channel.MessageSearchSelect(SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form with the identical parameter list; the Task completes with the DataSet
    ''' itself.
    ''' </summary>
    Public Function MessageSearchSelectAsync(ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MessageSearchSelectAsync
        Return MyBase.Channel.MessageSearchSelectAsync(SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode)
    End Function
    
    ''' <summary>
    ''' MessageID and RecipientEmployeeID are both Integer, so their positions matter. The proxy
    ''' forwards them unchanged along with the dealer code.
    ''' </summary>
    Public Function MessageReadSelect(ByVal MessageID As Integer, ByVal RecipientEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MessageReadSelect
        Return MyBase.Channel.MessageReadSelect(MessageID, RecipientEmployeeID, strDealerCode)
    End Function
    
    Public Function MessageReadSelectAsync(ByVal MessageID As Integer, ByVal RecipientEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MessageReadSelectAsync
        Return MyBase.Channel.MessageReadSelectAsync(MessageID, RecipientEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges goes out as it is. Any AcceptChanges call on, or merge of, the returned DataSet is
    ''' left to the caller.
    ''' </summary>
    Public Function MessageComposeUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MessageComposeUpdate
        Return MyBase.Channel.MessageComposeUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function MessageComposeUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MessageComposeUpdateAsync
        Return MyBase.Channel.MessageComposeUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Combines the update DataSet with the full MessageSearchSelect filter list. The twelve filter
    ''' arguments follow dsChanges in the same order as in MessageSearchSelect, so the two calls can
    ''' share the same argument variables.
    ''' </summary>
    Public Function MessageSearchUpdate(ByVal dsChanges As System.Data.DataSet, ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MessageSearchUpdate
        Return MyBase.Channel.MessageSearchUpdate(dsChanges, SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode)
    End Function
    
    Public Function MessageSearchUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MessageSearchUpdateAsync
        Return MyBase.Channel.MessageSearchUpdateAsync(dsChanges, SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strDealerCode comes first here, unlike most operations in this class where it comes last.
    ''' DealerReturnID and DealerID are both Integer, so swapping them compiles and sends the wrong
    ''' values.
    ''' </summary>
    Public Function DealerReturnSelect(ByVal strDealerCode As String, ByVal DealerReturnID As Integer, ByVal DealerID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnSelect
        Return MyBase.Channel.DealerReturnSelect(strDealerCode, DealerReturnID, DealerID)
    End Function
    
    Public Function DealerReturnSelectAsync(ByVal strDealerCode As String, ByVal DealerReturnID As Integer, ByVal DealerID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnSelectAsync
        Return MyBase.Channel.DealerReturnSelectAsync(strDealerCode, DealerReturnID, DealerID)
    End Function
    
    ''' <summary>
    ''' Also puts strDealerCode before the identifier, and forwards both unchanged.
    ''' </summary>
    Public Function DealerReturnReceivedItemList(ByVal strDealerCode As String, ByVal DealerReturnID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceivedItemList
        Return MyBase.Channel.DealerReturnReceivedItemList(strDealerCode, DealerReturnID)
    End Function
    
    Public Function DealerReturnReceivedItemListAsync(ByVal strDealerCode As String, ByVal DealerReturnID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceivedItemListAsync
        Return MyBase.Channel.DealerReturnReceivedItemListAsync(strDealerCode, DealerReturnID)
    End Function
    
    ''' <summary>
    ''' Contract member for the byte-array variant of the manager list. It takes and returns message
    ''' objects, and the overloads below reach it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerReturnListForManagerByte(ByVal request As EmailReaderService.ws.DealerReturnListForManagerByteRequest) As EmailReaderService.ws.DealerReturnListForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.DealerReturnListForManagerByte
        Return MyBase.Channel.DealerReturnListForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' Same eight parameters, in the same order, as DealerReturnListForManager further down, but
    ''' the result is a Byte array taken from the response instead of a DataSet. The proxy passes
    ''' the bytes through untouched.
    ''' </summary>
    Public Function DealerReturnListForManagerByte(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DealerReturnListForManagerByteRequest = New EmailReaderService.ws.DealerReturnListForManagerByteRequest()
        inValue.sDealer = sDealer
        inValue.sRANumber = sRANumber
        inValue.sProduct = sProduct
        inValue.sTrackableNumber = sTrackableNumber
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.iProductCategoryID = iProductCategoryID
        inValue.strDealerCode = strDealerCode
        ' The interface call dispatches to the request-object overload just above, which sends
        ' through the channel.
        Dim retVal As EmailReaderService.ws.DealerReturnListForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnListForManagerByte(inValue)
        Return retVal.DealerReturnListForManagerByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerReturnListForManagerByteAsync(ByVal request As EmailReaderService.ws.DealerReturnListForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnListForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.DealerReturnListForManagerByteAsync
        Return MyBase.Channel.DealerReturnListForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response wrapper, so the caller unwraps
    ''' DealerReturnListForManagerByteResult after awaiting, as with the other asynchronous
    ''' message-object overloads.
    ''' </summary>
    Public Function DealerReturnListForManagerByteAsync(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnListForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.DealerReturnListForManagerByteRequest = New EmailReaderService.ws.DealerReturnListForManagerByteRequest()
        inValue.sDealer = sDealer
        inValue.sRANumber = sRANumber
        inValue.sProduct = sProduct
        inValue.sTrackableNumber = sTrackableNumber
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.iProductCategoryID = iProductCategoryID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnListForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Direct contract member with an ordinary parameter list, so no request wrapper is involved.
    ''' Because it shares the argument order of the byte-array variant, a caller can switch between
    ''' the two by changing only the method name.
    ''' </summary>
    Public Function DealerReturnListForManager(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnListForManager
        Return MyBase.Channel.DealerReturnListForManager(sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart whose Task carries the DataSet directly, with no wrapper to unpack.
    ''' </summary>
    Public Function DealerReturnListForManagerAsync(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnListForManagerAsync
        Return MyBase.Channel.DealerReturnListForManagerAsync(sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object contract member for DealerReturnComplete; its response carries both the
    ''' Boolean result and the sError text.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerReturnComplete(ByVal request As EmailReaderService.ws.DealerReturnCompleteRequest) As EmailReaderService.ws.DealerReturnCompleteResponse Implements EmailReaderService.ws.wsMainSoap.DealerReturnComplete
        Return MyBase.Channel.DealerReturnComplete(request)
    End Function
    
    ''' <summary>
    ''' Wraps the call for callers who want a Boolean result plus an error string through a ByRef
    ''' argument. DealerReturnIDs is stored in the request by reference and not copied, since arrays
    ''' are reference types.
    ''' </summary>
    Public Function DealerReturnComplete(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByRef sError As String, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.DealerReturnCompleteRequest = New EmailReaderService.ws.DealerReturnCompleteRequest()
        inValue.DealerReturnIDs = DealerReturnIDs
        inValue.DealerReturnStatusID = DealerReturnStatusID
        inValue.EmployeeID = EmployeeID
        ' sError is also sent to the service as input, so whatever the caller's variable holds
        ' before the call goes out in the request.
        inValue.sError = sError
        inValue.strDealerCode = strDealerCode
        ' Blocking call through the interface. If it throws, the assignment below never runs and
        ' the caller's sError keeps its previous value.
        Dim retVal As EmailReaderService.ws.DealerReturnCompleteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnComplete(inValue)
        ' Overwrites the caller's variable with the reply's sError whatever it holds, including
        ' Nothing. For example, a variable set to "old" before the call holds the service's value
        ' afterwards.
        sError = retVal.sError
        Return retVal.DealerReturnCompleteResult
    End Function
    
    ''' <summary>
    ''' Task-based contract member that takes and returns message objects. A Task cannot write back
    ''' to a ByRef argument, so asynchronous callers read sError from the completed response instead
    ''' of from a variable.
    ''' </summary>
    Public Function DealerReturnCompleteAsync(ByVal request As EmailReaderService.ws.DealerReturnCompleteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnCompleteResponse) Implements EmailReaderService.ws.wsMainSoap.DealerReturnCompleteAsync
        Return MyBase.Channel.DealerReturnCompleteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a plain Boolean with no error text. EmployeeID, DealerReturnStatusID, LoginSiteID
    ''' and LoginWorkstationID are all Integer, so positional order must be kept exactly.
    ''' </summary>
    Public Function DealerReturnUpdateStatus(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal Note As String, ByVal LoginSiteID As Integer, ByVal LoginWorkstationID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.DealerReturnUpdateStatus
        Return MyBase.Channel.DealerReturnUpdateStatus(DealerReturnIDs, DealerReturnStatusID, EmployeeID, Note, LoginSiteID, LoginWorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaiting the Task(Of Boolean) gives the same flag that the blocking form returns.
    ''' </summary>
    Public Function DealerReturnUpdateStatusAsync(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal Note As String, ByVal LoginSiteID As Integer, ByVal LoginWorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.DealerReturnUpdateStatusAsync
        Return MyBase.Channel.DealerReturnUpdateStatusAsync(DealerReturnIDs, DealerReturnStatusID, EmployeeID, Note, LoginSiteID, LoginWorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter is named DealerCode here rather than strDealerCode, which matters only to
    ''' callers that use named arguments.
    ''' </summary>
    Public Function DealerConnectionReturnDetail(ByVal DealerConnectionReturnID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerConnectionReturnDetail
        Return MyBase.Channel.DealerConnectionReturnDetail(DealerConnectionReturnID, DealerCode)
    End Function
    
    Public Function DealerConnectionReturnDetailAsync(ByVal DealerConnectionReturnID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerConnectionReturnDetailAsync
        Return MyBase.Channel.DealerConnectionReturnDetailAsync(DealerConnectionReturnID, DealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges and ConnectionID are sent with the dealer code. The reply DataSet is a separate
    ''' object, so this call does not touch the change tracking on the caller's dsChanges.
    ''' </summary>
    Public Function DealerConnectionReturnSave(ByVal dsChanges As System.Data.DataSet, ByVal ConnectionID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerConnectionReturnSave
        Return MyBase.Channel.DealerConnectionReturnSave(dsChanges, ConnectionID, DealerCode)
    End Function
    
    Public Function DealerConnectionReturnSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ConnectionID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerConnectionReturnSaveAsync
        Return MyBase.Channel.DealerConnectionReturnSaveAsync(dsChanges, ConnectionID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Sends only the dealer code. The proxy adds no caching, so each call goes to the service and
    ''' returns a fresh DataSet.
    ''' </summary>
    Public Function PriceProtectionLookupList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PriceProtectionLookupList
        Return MyBase.Channel.PriceProtectionLookupList(strDealerCode)
    End Function
    
    Public Function PriceProtectionLookupListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PriceProtectionLookupListAsync
        Return MyBase.Channel.PriceProtectionLookupListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten positional arguments, of which PurchaseDateFrom, PurchaseDateTo, EffectiveDate,
    ''' SaleDateFrom and SaleDateTo are all Date, so ordering errors still compile. The sale dates
    ''' are forwarded whatever OnlyShowSaleDateBetween holds. PriceDrop is Decimal: under Option
    ''' Strict On, a Double literal such as 2.5 must be written 2.5D or wrapped in CDec.
    ''' </summary>
    Public Function PriceProtectionReport(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal PurchaseDateFrom As Date, ByVal PurchaseDateTo As Date, ByVal EffectiveDate As Date, ByVal OnlyShowSaleDateBetween As Boolean, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal PriceDrop As Decimal, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PriceProtectionReport
        Return MyBase.Channel.PriceProtectionReport(SupplierID, ProductID, PurchaseDateFrom, PurchaseDateTo, EffectiveDate, OnlyShowSaleDateBetween, SaleDateFrom, SaleDateTo, PriceDrop, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same ten arguments in the same order; the Task completes with the DataSet from the reply.
    ''' </summary>
    Public Function PriceProtectionReportAsync(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal PurchaseDateFrom As Date, ByVal PurchaseDateTo As Date, ByVal EffectiveDate As Date, ByVal OnlyShowSaleDateBetween As Boolean, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal PriceDrop As Decimal, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PriceProtectionReportAsync
        Return MyBase.Channel.PriceProtectionReportAsync(SupplierID, ProductID, PurchaseDateFrom, PurchaseDateTo, EffectiveDate, OnlyShowSaleDateBetween, SaleDateFrom, SaleDateTo, PriceDrop, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Nine filters in fixed order: the Integers iDealerID and iDepartmentID are separated from
    ''' iProductCategoryID by the String sTrackableNumber, so named arguments keep calls readable.
    ''' Empty or default filter values are forwarded as given, and the proxy adds no defaults of its
    ''' own.
    ''' </summary>
    Public Function ListDealerReturnItems(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnItems
        Return MyBase.Channel.ListDealerReturnItems(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDealerCode)
    End Function
    
    Public Function ListDealerReturnItemsAsync(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnItemsAsync
        Return MyBase.Channel.ListDealerReturnItemsAsync(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code travels as CDealerCode here; dsImportData and iImportedDealerID go with it,
    ''' and the service's DataSet reply is returned unchanged.
    ''' </summary>
    Public Function DealerConnetionsErrorUpdate(ByVal dsImportData As System.Data.DataSet, ByVal CDealerCode As String, ByVal iImportedDealerID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerConnetionsErrorUpdate
        Return MyBase.Channel.DealerConnetionsErrorUpdate(dsImportData, CDealerCode, iImportedDealerID)
    End Function
    
    Public Function DealerConnetionsErrorUpdateAsync(ByVal dsImportData As System.Data.DataSet, ByVal CDealerCode As String, ByVal iImportedDealerID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerConnetionsErrorUpdateAsync
        Return MyBase.Channel.DealerConnetionsErrorUpdateAsync(dsImportData, CDealerCode, iImportedDealerID)
    End Function
    
    ''' <summary>
    ''' Seven arguments, five of them Integer (iServiceProviderIF, LogedInEmployeeID, LogedInSiteID,
    ''' networkId, CountryID), all passed positionally. Reordering them at the call site compiles
    ''' and silently sends the wrong identifiers.
    ''' </summary>
    Public Function UpdateConnectionDirect(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal networkId As Integer, ByVal CountryID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UpdateConnectionDirect
        Return MyBase.Channel.UpdateConnectionDirect(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, networkId, CountryID)
    End Function
    
    Public Function UpdateConnectionDirectAsync(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal networkId As Integer, ByVal CountryID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UpdateConnectionDirectAsync
        Return MyBase.Channel.UpdateConnectionDirectAsync(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, networkId, CountryID)
    End Function
    
    ''' <summary>
    ''' Takes four DataSets: dsImportData, dtConnectionDefinition (declared as a DataSet despite its
    ''' prefix), dsCash and dsProduct. All four are serialized into the one request, so the message
    ''' size grows with their combined contents.
    ''' </summary>
    Public Function UpdateConnection(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal dtConnectionDefinition As System.Data.DataSet, ByVal networkId As Integer, ByVal dsCash As System.Data.DataSet, ByVal dsProduct As System.Data.DataSet, ByVal CountryID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UpdateConnection
        Return MyBase.Channel.UpdateConnection(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, dtConnectionDefinition, networkId, dsCash, dsProduct, CountryID)
    End Function
    
    Public Function UpdateConnectionAsync(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal dtConnectionDefinition As System.Data.DataSet, ByVal networkId As Integer, ByVal dsCash As System.Data.DataSet, ByVal dsProduct As System.Data.DataSet, ByVal CountryID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UpdateConnectionAsync
        Return MyBase.Channel.UpdateConnectionAsync(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, dtConnectionDefinition, networkId, dsCash, dsProduct, CountryID)
    End Function
    
    ''' <summary>
    ''' TrackableNo and ProductTypeID go with the dealer code, and the DataSet reply is returned
    ''' without any filtering on the client side.
    ''' </summary>
    Public Function ProductByTrackableList(ByVal TrackableNo As String, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductByTrackableList
        Return MyBase.Channel.ProductByTrackableList(TrackableNo, ProductTypeID, strDealerCode)
    End Function
    
    Public Function ProductByTrackableListAsync(ByVal TrackableNo As String, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductByTrackableListAsync
        Return MyBase.Channel.ProductByTrackableListAsync(TrackableNo, ProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike its neighbours, this returns a String. NextImmediateTime is a Date and is sent
    ''' whatever isImmediate holds; passing Nothing for it gives Date.MinValue.
    ''' </summary>
    Public Function PrepayConnectionImportService(ByVal isImmediate As Boolean, ByVal NextImmediateTime As Date, ByVal LoginEmp As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionImportService
        Return MyBase.Channel.PrepayConnectionImportService(isImmediate, NextImmediateTime, LoginEmp, strDealerCode)
    End Function
    
    Public Function PrepayConnectionImportServiceAsync(ByVal isImmediate As Boolean, ByVal NextImmediateTime As Date, ByVal LoginEmp As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionImportServiceAsync
        Return MyBase.Channel.PrepayConnectionImportServiceAsync(isImmediate, NextImmediateTime, LoginEmp, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ImportRef and LoginEmp are forwarded with the dealer code. The reply is a DataSet rather
    ''' than the String that PrepayConnectionImportService returns.
    ''' </summary>
    Public Function PrepayConnectionUpdate(ByVal ImportRef As String, ByVal LoginEmp As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionUpdate
        Return MyBase.Channel.PrepayConnectionUpdate(ImportRef, LoginEmp, strDealerCode)
    End Function
    
    Public Function PrepayConnectionUpdateAsync(ByVal ImportRef As String, ByVal LoginEmp As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionUpdateAsync
        Return MyBase.Channel.PrepayConnectionUpdateAsync(ImportRef, LoginEmp, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends only ImportRef and the dealer code, and passes back the DataSet the service replies
    ''' with unchanged.
    ''' </summary>
    Public Function PrepayConnectionErrorsDelete(ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionErrorsDelete
        Return MyBase.Channel.PrepayConnectionErrorsDelete(ImportRef, strDealerCode)
    End Function
    
    Public Function PrepayConnectionErrorsDeleteAsync(ByVal ImportRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionErrorsDeleteAsync
        Return MyBase.Channel.PrepayConnectionErrorsDeleteAsync(ImportRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dschanges, FileRefNo and NetworkId travel together in declared order, and the DataSet reply
    ''' is handed straight back.
    ''' </summary>
    Public Function ConnectionImportErrorList(ByVal dschanges As System.Data.DataSet, ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionImportErrorList
        Return MyBase.Channel.ConnectionImportErrorList(dschanges, FileRefNo, NetworkId, strDealerCode)
    End Function
    
    Public Function ConnectionImportErrorListAsync(ByVal dschanges As System.Data.DataSet, ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionImportErrorListAsync
        Return MyBase.Channel.ConnectionImportErrorListAsync(dschanges, FileRefNo, NetworkId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Needs only NetworkId and the dealer code.
    ''' </summary>
    Public Function ConnectionImportSettingList(ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionImportSettingList
        Return MyBase.Channel.ConnectionImportSettingList(NetworkId, strDealerCode)
    End Function
    
    Public Function ConnectionImportSettingListAsync(ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionImportSettingListAsync
        Return MyBase.Channel.ConnectionImportSettingListAsync(NetworkId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ds is sent as the caller holds it; the returned DataSet is a separate object carrying the
    ''' service's reply.
    ''' </summary>
    Public Function ConnectionImportSettingsSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionImportSettingsSave
        Return MyBase.Channel.ConnectionImportSettingsSave(ds, strDealerCode)
    End Function
    
    Public Function ConnectionImportSettingsSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionImportSettingsSaveAsync
        Return MyBase.Channel.ConnectionImportSettingsSaveAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' networkID, TarifType and connectionTypeID are Short, so their values must fit in -32768 to
    ''' 32767. Under Option Strict On an Integer argument needs an explicit CShort, and
    ''' CShort(40000) throws OverflowException before any request is sent.
    ''' </summary>
    Public Function GetUnknownMainSharerUpgradeMigrateTarifsForNetwork(ByVal networkID As Short, ByVal TarifType As Short, ByVal connectionTypeID As Short, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetUnknownMainSharerUpgradeMigrateTarifsForNetwork
        Return MyBase.Channel.GetUnknownMainSharerUpgradeMigrateTarifsForNetwork(networkID, TarifType, connectionTypeID, strDealerCode)
    End Function
    
    Public Function GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(ByVal networkID As Short, ByVal TarifType As Short, ByVal connectionTypeID As Short, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync
        Return MyBase.Channel.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(networkID, TarifType, connectionTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' FileRefNo and NetworkId are forwarded unchanged. The parameter list matches
    ''' ConnectionImportHistoryList, so both can be called with the same arguments.
    ''' </summary>
    Public Function ConnectionImportList(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionImportList
        Return MyBase.Channel.ConnectionImportList(FileRefNo, NetworkId, strDealerCode)
    End Function
    
    Public Function ConnectionImportListAsync(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionImportListAsync
        Return MyBase.Channel.ConnectionImportListAsync(FileRefNo, NetworkId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Identical signature to ConnectionImportList; only the operation invoked on the channel
    ''' differs.
    ''' </summary>
    Public Function ConnectionImportHistoryList(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionImportHistoryList
        Return MyBase.Channel.ConnectionImportHistoryList(FileRefNo, NetworkId, strDealerCode)
    End Function
    
    Public Function ConnectionImportHistoryListAsync(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionImportHistoryListAsync
        Return MyBase.Channel.ConnectionImportHistoryListAsync(FileRefNo, NetworkId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' First of four ConnectionFileInsert operations with the same (ds, ImportRef, strDealerCode)
    ''' signature. Each forwards to its own channel operation, so the method chosen is what selects
    ''' the server-side handling.
    ''' </summary>
    Public Function ThreeConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ThreeConnectionFileInsert
        Return MyBase.Channel.ThreeConnectionFileInsert(ds, ImportRef, strDealerCode)
    End Function
    
    Public Function ThreeConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ThreeConnectionFileInsertAsync
        Return MyBase.Channel.ThreeConnectionFileInsertAsync(ds, ImportRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as the previous insert; ds and ImportRef are forwarded unchanged.
    ''' </summary>
    Public Function TMobileConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TMobileConnectionFileInsert
        Return MyBase.Channel.TMobileConnectionFileInsert(ds, ImportRef, strDealerCode)
    End Function
    
    Public Function TMobileConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TMobileConnectionFileInsertAsync
        Return MyBase.Channel.TMobileConnectionFileInsertAsync(ds, ImportRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same three-argument shape; the reply DataSet is a new object from the service, and ds is
    ''' left as the caller passed it.
    ''' </summary>
    Public Function DealerConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerConnectionFileInsert
        Return MyBase.Channel.DealerConnectionFileInsert(ds, ImportRef, strDealerCode)
    End Function
    
    Public Function DealerConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerConnectionFileInsertAsync
        Return MyBase.Channel.DealerConnectionFileInsertAsync(ds, ImportRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Last of the four inserts that share this signature; its arguments go to the channel in
    ''' declared order.
    ''' </summary>
    Public Function OrangeConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.OrangeConnectionFileInsert
        Return MyBase.Channel.OrangeConnectionFileInsert(ds, ImportRef, strDealerCode)
    End Function
    
    Public Function OrangeConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.OrangeConnectionFileInsertAsync
        Return MyBase.Channel.OrangeConnectionFileInsertAsync(ds, ImportRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the four inserts above, this takes no ImportRef, only ds and the dealer code.
    ''' </summary>
    Public Function PrepayConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileInsert
        Return MyBase.Channel.PrepayConnectionFileInsert(ds, strDealerCode)
    End Function
    
End Class
