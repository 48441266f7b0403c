
' Makes the wsMainSoap service operations callable through WCF: the class inherits ClientBase and
' sends every call to MyBase.Channel, either directly or through a request-based member.
' Operations come in two shapes. Plain operations pass their arguments straight to the channel.
' Message-wrapped operations have a request-based member that implements the interface and is
' hidden as Advanced, plus plain-parameter overloads that fill a request object, call that member
' through the wsMainSoap interface and, when synchronous, return only the inner result. The Async
' plain-parameter overloads of wrapped operations return a Task of the whole response object, so
' callers unwrap the result after awaiting.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Synchronous convenience overload. It packs the three arguments into a
    ''' LeadAllDataLoadRequest, sends that through the interface's request-based operation and
    ''' returns only the DataSet from the response, so callers never handle the wrapper types. For
    ''' example, LeadAllDataLoad(auth, 42, "D1") sends a request with iLeadID 42 and strDealerCode
    ''' "D1" and returns that response's LeadAllDataLoadResult.
    ''' </summary>
    Public Function LeadAllDataLoad(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request object is built on each call, so concurrent callers never share or
        ' overwrite each other's message fields.
        Dim inValue As EmailReaderService.ws.LeadAllDataLoadRequest = New EmailReaderService.ws.LeadAllDataLoadRequest()
        ' The authentication object travels inside the request body rather than as a separate
        ' argument; the caller's value, Nothing included, is assigned without any check here.
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iLeadID = iLeadID
        inValue.strDealerCode = strDealerCode
        ' Calling through the wsMainSoap interface reaches the implementation that takes a request
        ' object, which is what sends the message. There is no exception handling, so faults and
        ' communication errors from the channel reach the caller unchanged and no DataSet is
        ' returned.
        Dim retVal As EmailReaderService.ws.LeadAllDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).LeadAllDataLoad(inValue)
        ' Only the DataSet inside the response is handed back. The Async overload of this
        ' operation returns the whole response object instead.
        Return retVal.LeadAllDataLoadResult
    End Function
    
    ''' <summary>
    ''' Request-based asynchronous form implementing the interface member. The Advanced browsable
    ''' state keeps it out of default IntelliSense lists and steers callers to the plain-parameter
    ''' overloads.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadAllDataLoadAsync(ByVal request As EmailReaderService.ws.LeadAllDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadAllDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.LeadAllDataLoadAsync
        ' The channel's Task is returned as it is, so the result, or any fault, surfaces when the
        ' caller awaits it, not here.
        Return MyBase.Channel.LeadAllDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload but returns Task(Of
    ''' LeadAllDataLoadResponse), not a DataSet. After awaiting, callers must read
    ''' LeadAllDataLoadResult themselves. Making this unwrap would change its public return type and
    ''' break existing awaiting code.
    ''' </summary>
    Public Function LeadAllDataLoadAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadAllDataLoadResponse)
    Dim inValue As EmailReaderService.ws.LeadAllDataLoadRequest = New EmailReaderService.ws.LeadAllDataLoadRequest()
    inValue.cCalritroAuthentication = cCalritroAuthentication
    inValue.iLeadID = iLeadID
    inValue.strDealerCode = strDealerCode
        ' Goes through the interface's request-based Async member, which hands the request to the
        ' channel, so both Async forms share one send path.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LeadAllDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' LeadSave has no request wrapper; its eight arguments go to the channel by position.
    ''' strDealerCode sits sixth, between dsLeadOpportunity and dsLeadContactOther. Swapping any two
    ''' DataSet arguments still compiles but sends that data in the wrong slot.
    ''' </summary>
    Public Function LeadSave(ByVal dsLead As System.Data.DataSet, ByVal dsLeadContact As System.Data.DataSet, ByVal dsLeadContactAddress As System.Data.DataSet, ByVal dsContactCommuni As System.Data.DataSet, ByVal dsLeadOpportunity As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsLeadContactOther As System.Data.DataSet, ByVal dsContactCommuniOther As System.Data.DataSet) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadSave
        ' The DataSet returned is whatever the service sends back; nothing here merges it into the
        ' DataSets that were passed in.
        Return MyBase.Channel.LeadSave(dsLead, dsLeadContact, dsLeadContactAddress, dsContactCommuni, dsLeadOpportunity, strDealerCode, dsLeadContactOther, dsContactCommuniOther)
    End Function
    
    ''' <summary>
    ''' Async twin of LeadSave with the same argument order. The Task yields the DataSet itself,
    ''' because this operation has no response wrapper to unwrap.
    ''' </summary>
    Public Function LeadSaveAsync(ByVal dsLead As System.Data.DataSet, ByVal dsLeadContact As System.Data.DataSet, ByVal dsLeadContactAddress As System.Data.DataSet, ByVal dsContactCommuni As System.Data.DataSet, ByVal dsLeadOpportunity As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsLeadContactOther As System.Data.DataSet, ByVal dsContactCommuniOther As System.Data.DataSet) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadSaveAsync
        Return MyBase.Channel.LeadSaveAsync(dsLead, dsLeadContact, dsLeadContactAddress, dsContactCommuni, dsLeadOpportunity, strDealerCode, dsLeadContactOther, dsContactCommuniOther)
    End Function
    
    ''' <summary>
    ''' Request-based synchronous form of LeadDetailLoad that implements the interface member. The
    ''' plain overload below builds its request and reaches this member through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadDetailLoad(ByVal request As EmailReaderService.ws.LeadDetailLoadRequest) As EmailReaderService.ws.LeadDetailLoadResponse Implements EmailReaderService.ws.wsMainSoap.LeadDetailLoad
        Return MyBase.Channel.LeadDetailLoad(request)
    End Function
    
    ''' <summary>
    ''' Fills a LeadDetailLoadRequest from the three arguments and returns its LeadDetailLoadResult
    ''' DataSet. For example, LeadDetailLoad(auth, 15, "D1") sends iLeadID 15 for dealer "D1". It
    ''' has the same shape as LeadAllDataLoad and differs only in the request and response types.
    ''' </summary>
    Public Function LeadDetailLoad(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.LeadDetailLoadRequest = New EmailReaderService.ws.LeadDetailLoadRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iLeadID = iLeadID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch reaches the request-based LeadDetailLoad above, which forwards to the
        ' channel; any channel exception propagates from here.
        Dim retVal As EmailReaderService.ws.LeadDetailLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).LeadDetailLoad(inValue)
        Return retVal.LeadDetailLoadResult
    End Function
    
    ''' <summary>
    ''' Hidden request-based Async form; it passes the caller's request object to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadDetailLoadAsync(ByVal request As EmailReaderService.ws.LeadDetailLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadDetailLoadResponse) Implements EmailReaderService.ws.wsMainSoap.LeadDetailLoadAsync
        Return MyBase.Channel.LeadDetailLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of LeadDetailLoadResponse) rather than a DataSet; awaiting code reads
    ''' LeadDetailLoadResult from the response.
    ''' </summary>
    Public Function LeadDetailLoadAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadDetailLoadResponse)
    Dim inValue As EmailReaderService.ws.LeadDetailLoadRequest = New EmailReaderService.ws.LeadDetailLoadRequest()
    inValue.cCalritroAuthentication = cCalritroAuthentication
    inValue.iLeadID = iLeadID
    inValue.strDealerCode = strDealerCode
        ' Uses the same interface route as the synchronous overload, so both call paths send an
        ' identically filled request.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LeadDetailLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This list operation and the ones that follow have no request wrapper. Their synchronous and
    ''' Async forms map one to one onto channel calls with the same argument order. iID and
    ''' strDealerCode are passed through without checks.
    ''' </summary>
    Public Function LeadAddressList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadAddressList
        Return MyBase.Channel.LeadAddressList(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Async form hands back the channel's Task(Of DataSet) directly, with no response object
    ''' to unwrap.
    ''' </summary>
    Public Function LeadAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadAddressListAsync
        Return MyBase.Channel.LeadAddressListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Direct pass-through. Unlike LeadAllDataLoad and LeadDetailLoad, it sends no authentication
    ''' object, only the lead ID and dealer code.
    ''' </summary>
    Public Function LeadDataList(ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadDataList
        Return MyBase.Channel.LeadDataList(iLeadID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart; same two arguments, Task(Of DataSet) from the channel.
    ''' </summary>
    Public Function LeadDataListAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadDataListAsync
        Return MyBase.Channel.LeadDataListAsync(iLeadID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by iLeadContactID rather than a lead ID; both values go to the channel unchanged and
    ''' the DataSet comes back as received.
    ''' </summary>
    Public Function LeadContactCommunicationList(ByVal iLeadContactID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadContactCommunicationList
        Return MyBase.Channel.LeadContactCommunicationList(iLeadContactID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart with the same argument order as the synchronous call.
    ''' </summary>
    Public Function LeadContactCommunicationListAsync(ByVal iLeadContactID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadContactCommunicationListAsync
        Return MyBase.Channel.LeadContactCommunicationListAsync(iLeadContactID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Seven arguments are sent by position. NetworkID, status and BandID are adjacent Integers, so
    ''' swapping them compiles and the swapped values are sent as given. The dealer code comes last.
    ''' </summary>
    Public Function LeadOpportunitySelect(ByVal LeadID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadOpportunitySelect
        Return MyBase.Channel.LeadOpportunitySelect(LeadID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; any change to the parameter list must be mirrored here, in the synchronous form
    ''' and in the wsMainSoap interface, or the Implements clauses stop compiling.
    ''' </summary>
    Public Function LeadOpportunitySelectAsync(ByVal LeadID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadOpportunitySelectAsync
        Return MyBase.Channel.LeadOpportunitySelectAsync(LeadID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Twenty-one positional arguments go to the channel. strDealerCode is the 18th, not the last.
    ''' ibSuspected, ibDeleted, bVerified and bShowAll are declared Integer, so any integer value is
    ''' accepted and passed on without range checks. Many neighbouring parameters are Strings, so a
    ''' mis-ordered call still compiles.
    ''' </summary>
    Public Function SearchLeadForDisplaying(ByVal strName As String, ByVal strPostCode As String, ByVal strStreet As String, ByVal strCity As String, ByVal strState As String, ByVal strMobile As String, ByVal strPhoneNo As String, ByVal strLeadRef As String, ByVal strHandSet As String, ByVal strTariff As String, ByVal ibSuspected As Integer, ByVal ibDeleted As Integer, ByVal strTown As String, ByVal strNetworkReference As String, ByVal strCustomerReference As String, ByVal LeadSourceID As Integer, ByVal strCompanyName As String, ByVal strDealerCode As String, ByVal CustomerTypeID As Integer, ByVal bVerified As Integer, ByVal bShowAll As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SearchLeadForDisplaying
        Return MyBase.Channel.SearchLeadForDisplaying(strName, strPostCode, strStreet, strCity, strState, strMobile, strPhoneNo, strLeadRef, strHandSet, strTariff, ibSuspected, ibDeleted, strTown, strNetworkReference, strCustomerReference, LeadSourceID, strCompanyName, strDealerCode, CustomerTypeID, bVerified, bShowAll)
    End Function
    
    ''' <summary>
    ''' Async form with the identical 21-argument list; keep its order in step with the synchronous
    ''' search and the interface declaration.
    ''' </summary>
    Public Function SearchLeadForDisplayingAsync(ByVal strName As String, ByVal strPostCode As String, ByVal strStreet As String, ByVal strCity As String, ByVal strState As String, ByVal strMobile As String, ByVal strPhoneNo As String, ByVal strLeadRef As String, ByVal strHandSet As String, ByVal strTariff As String, ByVal ibSuspected As Integer, ByVal ibDeleted As Integer, ByVal strTown As String, ByVal strNetworkReference As String, ByVal strCustomerReference As String, ByVal LeadSourceID As Integer, ByVal strCompanyName As String, ByVal strDealerCode As String, ByVal CustomerTypeID As Integer, ByVal bVerified As Integer, ByVal bShowAll As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SearchLeadForDisplayingAsync
        Return MyBase.Channel.SearchLeadForDisplayingAsync(strName, strPostCode, strStreet, strCity, strState, strMobile, strPhoneNo, strLeadRef, strHandSet, strTariff, ibSuspected, ibDeleted, strTown, strNetworkReference, strCustomerReference, LeadSourceID, strCompanyName, strDealerCode, CustomerTypeID, bVerified, bShowAll)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean unchanged. Apart from an exception thrown by the channel, that
    ''' Boolean is the only signal the caller gets about the outcome.
    ''' </summary>
    Public Function LeadDeleteAsMark(ByVal iLeadID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.LeadDeleteAsMark
        Return MyBase.Channel.LeadDeleteAsMark(iLeadID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; the Task(Of Boolean) comes straight from the channel.
    ''' </summary>
    Public Function LeadDeleteAsMarkAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.LeadDeleteAsMarkAsync
        Return MyBase.Channel.LeadDeleteAsMarkAsync(iLeadID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-based synchronous form of CustomerAllDataLoad implementing the interface member,
    ''' hidden as Advanced in the editor.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAllDataLoad(ByVal request As EmailReaderService.ws.CustomerAllDataLoadRequest) As EmailReaderService.ws.CustomerAllDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.CustomerAllDataLoad
        Return MyBase.Channel.CustomerAllDataLoad(request)
    End Function
    
    ''' <summary>
    ''' Customer counterpart of LeadAllDataLoad. It fills iCustomerID instead of iLeadID, alongside
    ''' the authentication object and dealer code, and returns CustomerAllDataLoadResult.
    ''' </summary>
    Public Function CustomerAllDataLoad(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerAllDataLoadRequest = New EmailReaderService.ws.CustomerAllDataLoadRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iCustomerID = iCustomerID
        inValue.strDealerCode = strDealerCode
        ' Dispatch through the interface reaches the request-based member above, which sends the
        ' request on the channel.
        Dim retVal As EmailReaderService.ws.CustomerAllDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAllDataLoad(inValue)
        Return retVal.CustomerAllDataLoadResult
    End Function
    
    ''' <summary>
    ''' Hidden request-based Async form; the request object is forwarded untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAllDataLoadAsync(ByVal request As EmailReaderService.ws.CustomerAllDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAllDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerAllDataLoadAsync
        Return MyBase.Channel.CustomerAllDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of CustomerAllDataLoadResponse); callers read CustomerAllDataLoadResult after
    ''' awaiting.
    ''' </summary>
    Public Function CustomerAllDataLoadAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAllDataLoadResponse)
    Dim inValue As EmailReaderService.ws.CustomerAllDataLoadRequest = New EmailReaderService.ws.CustomerAllDataLoadRequest()
    inValue.cCalritroAuthentication = cCalritroAuthentication
    inValue.iCustomerID = iCustomerID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAllDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form for the byte-array variant, implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAllDataLoadByte(ByVal request As EmailReaderService.ws.CustomerAllDataLoadByteRequest) As EmailReaderService.ws.CustomerAllDataLoadByteResponse Implements EmailReaderService.ws.wsMainSoap.CustomerAllDataLoadByte
        Return MyBase.Channel.CustomerAllDataLoadByte(request)
    End Function
    
    ''' <summary>
    ''' Unlike CustomerAllDataLoad, this Byte variant takes no cCalritroAuthentication. The
    ''' request carries only the customer ID and dealer code. The byte array is returned exactly
    ''' as received; this class does no decoding.
    ''' </summary>
    Public Function CustomerAllDataLoadByte(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.CustomerAllDataLoadByteRequest = New EmailReaderService.ws.CustomerAllDataLoadByteRequest()
        inValue.iCustomerID = iCustomerID
        inValue.strDealerCode = strDealerCode
        ' Exceptions from the channel propagate unchanged, so a failed call produces no array at
        ' all rather than an empty one.
        Dim retVal As EmailReaderService.ws.CustomerAllDataLoadByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAllDataLoadByte(inValue)
        Return retVal.CustomerAllDataLoadByteResult
    End Function
    
    ''' <summary>
    ''' Hidden request-based Async form of the byte variant, forwarded directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAllDataLoadByteAsync(ByVal request As EmailReaderService.ws.CustomerAllDataLoadByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAllDataLoadByteResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerAllDataLoadByteAsync
        Return MyBase.Channel.CustomerAllDataLoadByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response wrapper Task, not Byte(); the array is in CustomerAllDataLoadByteResult
    ''' once the Task completes.
    ''' </summary>
    Public Function CustomerAllDataLoadByteAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAllDataLoadByteResponse)
    Dim inValue As EmailReaderService.ws.CustomerAllDataLoadByteRequest = New EmailReaderService.ws.CustomerAllDataLoadByteRequest()
    inValue.iCustomerID = iCustomerID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAllDataLoadByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based synchronous form of LeadAllDataLoadByte implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadAllDataLoadByte(ByVal request As EmailReaderService.ws.LeadAllDataLoadByteRequest) As EmailReaderService.ws.LeadAllDataLoadByteResponse Implements EmailReaderService.ws.wsMainSoap.LeadAllDataLoadByte
        Return MyBase.Channel.LeadAllDataLoadByte(request)
    End Function
    
    ''' <summary>
    ''' Byte counterpart of LeadAllDataLoad. It assigns only iLeadID and strDealerCode, with no
    ''' cCalritroAuthentication field, and returns LeadAllDataLoadByteResult as the raw array
    ''' without interpreting it.
    ''' </summary>
    Public Function LeadAllDataLoadByte(ByVal iLeadID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.LeadAllDataLoadByteRequest = New EmailReaderService.ws.LeadAllDataLoadByteRequest()
        inValue.iLeadID = iLeadID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch to the request-based member; the response's byte result is handed
        ' straight back.
        Dim retVal As EmailReaderService.ws.LeadAllDataLoadByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).LeadAllDataLoadByte(inValue)
        Return retVal.LeadAllDataLoadByteResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, passed directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LeadAllDataLoadByteAsync(ByVal request As EmailReaderService.ws.LeadAllDataLoadByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadAllDataLoadByteResponse) Implements EmailReaderService.ws.wsMainSoap.LeadAllDataLoadByteAsync
        Return MyBase.Channel.LeadAllDataLoadByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form; the caller receives Task(Of LeadAllDataLoadByteResponse) and
    ''' extracts LeadAllDataLoadByteResult itself.
    ''' </summary>
    Public Function LeadAllDataLoadByteAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LeadAllDataLoadByteResponse)
    Dim inValue As EmailReaderService.ws.LeadAllDataLoadByteRequest = New EmailReaderService.ws.LeadAllDataLoadByteRequest()
    inValue.iLeadID = iLeadID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LeadAllDataLoadByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form of CustomerB2BAllLookupDataDataLoad implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BAllLookupDataDataLoad(ByVal request As EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadRequest) As EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.CustomerB2BAllLookupDataDataLoad
        Return MyBase.Channel.CustomerB2BAllLookupDataDataLoad(request)
    End Function
    
    ''' <summary>
    ''' Takes no record ID: the only values sent are the authentication object and the dealer code.
    ''' The DataSet returned is CustomerB2BAllLookupDataDataLoadResult.
    ''' </summary>
    Public Function CustomerB2BAllLookupDataDataLoad(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadRequest = New EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        ' The call goes through the interface to the request-based member above; channel faults
        ' surface here to the caller.
        Dim retVal As EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BAllLookupDataDataLoad(inValue)
        Return retVal.CustomerB2BAllLookupDataDataLoadResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, returned straight from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BAllLookupDataDataLoadAsync(ByVal request As EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerB2BAllLookupDataDataLoadAsync
        Return MyBase.Channel.CustomerB2BAllLookupDataDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of CustomerB2BAllLookupDataDataLoadResponse); unwrap
    ''' CustomerB2BAllLookupDataDataLoadResult after awaiting.
    ''' </summary>
    Public Function CustomerB2BAllLookupDataDataLoadAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadResponse)
    Dim inValue As EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadRequest = New EmailReaderService.ws.CustomerB2BAllLookupDataDataLoadRequest()
    inValue.cCalritroAuthentication = cCalritroAuthentication
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BAllLookupDataDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form of CustomerB2BAllDataLoad, implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BAllDataLoad(ByVal request As EmailReaderService.ws.CustomerB2BAllDataLoadRequest) As EmailReaderService.ws.CustomerB2BAllDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.CustomerB2BAllDataLoad
        Return MyBase.Channel.CustomerB2BAllDataLoad(request)
    End Function
    
    ''' <summary>
    ''' Same shape as CustomerAllDataLoad but with the B2B request and response types. For example,
    ''' CustomerB2BAllDataLoad(auth, 9, "D1") sends iCustomerID 9 for dealer "D1" and returns
    ''' CustomerB2BAllDataLoadResult.
    ''' </summary>
    Public Function CustomerB2BAllDataLoad(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerB2BAllDataLoadRequest = New EmailReaderService.ws.CustomerB2BAllDataLoadRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iCustomerID = iCustomerID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch to the request-based member, which sends the message on the channel.
        Dim retVal As EmailReaderService.ws.CustomerB2BAllDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BAllDataLoad(inValue)
        Return retVal.CustomerB2BAllDataLoadResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, forwarded to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BAllDataLoadAsync(ByVal request As EmailReaderService.ws.CustomerB2BAllDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BAllDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerB2BAllDataLoadAsync
        Return MyBase.Channel.CustomerB2BAllDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response wrapper Task; read CustomerB2BAllDataLoadResult from it once it
    ''' completes.
    ''' </summary>
    Public Function CustomerB2BAllDataLoadAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BAllDataLoadResponse)
    Dim inValue As EmailReaderService.ws.CustomerB2BAllDataLoadRequest = New EmailReaderService.ws.CustomerB2BAllDataLoadRequest()
    inValue.cCalritroAuthentication = cCalritroAuthentication
    inValue.iCustomerID = iCustomerID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BAllDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form of the B2B byte variant, implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BAllDataLoadByte(ByVal request As EmailReaderService.ws.CustomerB2BAllDataLoadByteRequest) As EmailReaderService.ws.CustomerB2BAllDataLoadByteResponse Implements EmailReaderService.ws.wsMainSoap.CustomerB2BAllDataLoadByte
        Return MyBase.Channel.CustomerB2BAllDataLoadByte(request)
    End Function
    
    ''' <summary>
    ''' Like the other Byte variants, this sends no cCalritroAuthentication, only the customer
    ''' ID and dealer code.
    ''' </summary>
    Public Function CustomerB2BAllDataLoadByte(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.CustomerB2BAllDataLoadByteRequest = New EmailReaderService.ws.CustomerB2BAllDataLoadByteRequest()
        inValue.iCustomerID = iCustomerID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch to the request-based member; any channel exception propagates and no
        ' array is returned.
        Dim retVal As EmailReaderService.ws.CustomerB2BAllDataLoadByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BAllDataLoadByte(inValue)
        Return retVal.CustomerB2BAllDataLoadByteResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form passed straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BAllDataLoadByteAsync(ByVal request As EmailReaderService.ws.CustomerB2BAllDataLoadByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BAllDataLoadByteResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerB2BAllDataLoadByteAsync
        Return MyBase.Channel.CustomerB2BAllDataLoadByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form; the Task yields CustomerB2BAllDataLoadByteResponse, whose
    ''' CustomerB2BAllDataLoadByteResult holds the array.
    ''' </summary>
    Public Function CustomerB2BAllDataLoadByteAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BAllDataLoadByteResponse)
    Dim inValue As EmailReaderService.ws.CustomerB2BAllDataLoadByteRequest = New EmailReaderService.ws.CustomerB2BAllDataLoadByteRequest()
    inValue.iCustomerID = iCustomerID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BAllDataLoadByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form of DealerAllLookupDataDataLoad implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerAllLookupDataDataLoad(ByVal request As EmailReaderService.ws.DealerAllLookupDataDataLoadRequest) As EmailReaderService.ws.DealerAllLookupDataDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.DealerAllLookupDataDataLoad
        Return MyBase.Channel.DealerAllLookupDataDataLoad(request)
    End Function
    
    ''' <summary>
    ''' Like the B2B lookup load, it sends only the authentication object and dealer code, with no
    ''' ID, and returns DealerAllLookupDataDataLoadResult.
    ''' </summary>
    Public Function DealerAllLookupDataDataLoad(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DealerAllLookupDataDataLoadRequest = New EmailReaderService.ws.DealerAllLookupDataDataLoadRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.DealerAllLookupDataDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerAllLookupDataDataLoad(inValue)
        Return retVal.DealerAllLookupDataDataLoadResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, returned directly from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerAllLookupDataDataLoadAsync(ByVal request As EmailReaderService.ws.DealerAllLookupDataDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerAllLookupDataDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.DealerAllLookupDataDataLoadAsync
        Return MyBase.Channel.DealerAllLookupDataDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of DealerAllLookupDataDataLoadResponse); callers unwrap
    ''' DealerAllLookupDataDataLoadResult.
    ''' </summary>
    Public Function DealerAllLookupDataDataLoadAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerAllLookupDataDataLoadResponse)
    Dim inValue As EmailReaderService.ws.DealerAllLookupDataDataLoadRequest = New EmailReaderService.ws.DealerAllLookupDataDataLoadRequest()
    inValue.cCalritroAuthentication = cCalritroAuthentication
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerAllLookupDataDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form of DealerAllDataLoad implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerAllDataLoad(ByVal request As EmailReaderService.ws.DealerAllDataLoadRequest) As EmailReaderService.ws.DealerAllDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.DealerAllDataLoad
        Return MyBase.Channel.DealerAllDataLoad(request)
    End Function
    
    ''' <summary>
    ''' Fills miDealerID, the dealer code and the authentication object into the request, then
    ''' returns DealerAllDataLoadResult. The dealer ID and the dealer code are separate request
    ''' fields and both are sent as given.
    ''' </summary>
    Public Function DealerAllDataLoad(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal miDealerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DealerAllDataLoadRequest = New EmailReaderService.ws.DealerAllDataLoadRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.miDealerID = miDealerID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.DealerAllDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerAllDataLoad(inValue)
        Return retVal.DealerAllDataLoadResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerAllDataLoadAsync(ByVal request As EmailReaderService.ws.DealerAllDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerAllDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.DealerAllDataLoadAsync
        Return MyBase.Channel.DealerAllDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response wrapper Task rather than the DataSet; read DealerAllDataLoadResult
    ''' after awaiting.
    ''' </summary>
    Public Function DealerAllDataLoadAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal miDealerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerAllDataLoadResponse)
    Dim inValue As EmailReaderService.ws.DealerAllDataLoadRequest = New EmailReaderService.ws.DealerAllDataLoadRequest()
    inValue.cCalritroAuthentication = cCalritroAuthentication
    inValue.miDealerID = miDealerID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerAllDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form of the dealer byte variant, implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerAllDataLoadByte(ByVal request As EmailReaderService.ws.DealerAllDataLoadByteRequest) As EmailReaderService.ws.DealerAllDataLoadByteResponse Implements EmailReaderService.ws.wsMainSoap.DealerAllDataLoadByte
        Return MyBase.Channel.DealerAllDataLoadByte(request)
    End Function
    
    ''' <summary>
    ''' The Byte variant sends no cCalritroAuthentication, only the dealer ID and code.
    ''' </summary>
    Public Function DealerAllDataLoadByte(ByVal miDealerID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DealerAllDataLoadByteRequest = New EmailReaderService.ws.DealerAllDataLoadByteRequest()
        inValue.miDealerID = miDealerID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch to the request-based member; DealerAllDataLoadByteResult is returned
        ' as received.
        Dim retVal As EmailReaderService.ws.DealerAllDataLoadByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerAllDataLoadByte(inValue)
        Return retVal.DealerAllDataLoadByteResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, passed straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerAllDataLoadByteAsync(ByVal request As EmailReaderService.ws.DealerAllDataLoadByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerAllDataLoadByteResponse) Implements EmailReaderService.ws.wsMainSoap.DealerAllDataLoadByteAsync
        Return MyBase.Channel.DealerAllDataLoadByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form returning Task(Of DealerAllDataLoadByteResponse); the array is its
    ''' DealerAllDataLoadByteResult.
    ''' </summary>
    Public Function DealerAllDataLoadByteAsync(ByVal miDealerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerAllDataLoadByteResponse)
    Dim inValue As EmailReaderService.ws.DealerAllDataLoadByteRequest = New EmailReaderService.ws.DealerAllDataLoadByteRequest()
    inValue.miDealerID = miDealerID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerAllDataLoadByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and forwards it unchanged; the DataSet comes back exactly as the
    ''' channel returns it.
    ''' </summary>
    Public Function DirectAccessDealerConnections(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DirectAccessDealerConnections
        Return MyBase.Channel.DirectAccessDealerConnections(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form, Task(Of DataSet) taken directly from the channel.
    ''' </summary>
    Public Function DirectAccessDealerConnectionsAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DirectAccessDealerConnectionsAsync
        Return MyBase.Channel.DirectAccessDealerConnectionsAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean for the given customer and dealer code without interpreting
    ''' it.
    ''' </summary>
    Public Function CheckCustomerTransactions(ByVal CustomerID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckCustomerTransactions
        Return MyBase.Channel.CheckCustomerTransactions(CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; same two arguments and Task(Of Boolean) straight from the channel.
    ''' </summary>
    Public Function CheckCustomerTransactionsAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckCustomerTransactionsAsync
        Return MyBase.Channel.CheckCustomerTransactionsAsync(CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Nine arguments are sent by position. The first four are Integers (ProspectTypeID,
    ''' CustomerID, CommunicationTypeID, StatusID), then PhoneNo and strDealerCode, then three more
    ''' Integers, so adjacent Integer swaps compile silently. The Integer result is passed back
    ''' unchanged.
    ''' </summary>
    Public Function ContactCommunicationDataUpdate(ByVal ProspectTypeID As Integer, ByVal CustomerID As Integer, ByVal CommunicationTypeID As Integer, ByVal StatusID As Integer, ByVal PhoneNo As String, ByVal strDealerCode As String, ByVal ContactCommunicationID As Integer, ByVal LastContactedByID As Integer, ByVal ContactID As Integer) As Integer Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationDataUpdate
        Return MyBase.Channel.ContactCommunicationDataUpdate(ProspectTypeID, CustomerID, CommunicationTypeID, StatusID, PhoneNo, strDealerCode, ContactCommunicationID, LastContactedByID, ContactID)
    End Function
    
    ''' <summary>
    ''' Async form; keep its argument order identical to the synchronous update and the interface.
    ''' </summary>
    Public Function ContactCommunicationDataUpdateAsync(ByVal ProspectTypeID As Integer, ByVal CustomerID As Integer, ByVal CommunicationTypeID As Integer, ByVal StatusID As Integer, ByVal PhoneNo As String, ByVal strDealerCode As String, ByVal ContactCommunicationID As Integer, ByVal LastContactedByID As Integer, ByVal ContactID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationDataUpdateAsync
        Return MyBase.Channel.ContactCommunicationDataUpdateAsync(ProspectTypeID, CustomerID, CommunicationTypeID, StatusID, PhoneNo, strDealerCode, ContactCommunicationID, LastContactedByID, ContactID)
    End Function
    
    ''' <summary>
    ''' drChanges is a whole DataSet despite its prefix, and the entire set is sent to the service
    ''' in one call. The Integer returned is the service's value, unchanged.
    ''' </summary>
    Public Function ContactCommunicationDataUpdates(ByVal drChanges As System.Data.DataSet, ByVal CommunicationTypeID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationDataUpdates
        Return MyBase.Channel.ContactCommunicationDataUpdates(drChanges, CommunicationTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart with the same three arguments.
    ''' </summary>
    Public Function ContactCommunicationDataUpdatesAsync(ByVal drChanges As System.Data.DataSet, ByVal CommunicationTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationDataUpdatesAsync
        Return MyBase.Channel.ContactCommunicationDataUpdatesAsync(drChanges, CommunicationTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bWithDeatails is the only Boolean. Four String filters follow, then AccountManagerID and
    ''' ConnectionStatusID as Integers, then the dealer code, all passed by position.
    ''' </summary>
    Public Function CustomerConnectionList(ByVal bWithDeatails As Boolean, ByVal CustomerReference As String, ByVal Customer As String, ByVal OrganizationName As String, ByVal PostCode As String, ByVal AccountManagerID As Integer, ByVal ConnectionStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerConnectionList
        Return MyBase.Channel.CustomerConnectionList(bWithDeatails, CustomerReference, Customer, OrganizationName, PostCode, AccountManagerID, ConnectionStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; the Task(Of DataSet) comes from the channel with no unwrapping.
    ''' </summary>
    Public Function CustomerConnectionListAsync(ByVal bWithDeatails As Boolean, ByVal CustomerReference As String, ByVal Customer As String, ByVal OrganizationName As String, ByVal PostCode As String, ByVal AccountManagerID As Integer, ByVal ConnectionStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerConnectionListAsync
        Return MyBase.Channel.CustomerConnectionListAsync(bWithDeatails, CustomerReference, Customer, OrganizationName, PostCode, AccountManagerID, ConnectionStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Argument order here is (intCustomerID, PhoneNumber, intNetworkID, dealerCode).
    ''' GetCustomerLatestContractEndDate1 below uses (intCustomerID, PhoneNumber, dealerCode,
    ''' ConnectionID, NetworkID), so moving a call from one to the other needs its arguments
    ''' reordered, not just appended.
    ''' </summary>
    Public Function GetCustomerLatestContractEndDate(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal intNetworkID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetCustomerLatestContractEndDate
        Return MyBase.Channel.GetCustomerLatestContractEndDate(intCustomerID, PhoneNumber, intNetworkID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same four-argument order as the synchronous call.
    ''' </summary>
    Public Function GetCustomerLatestContractEndDateAsync(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal intNetworkID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetCustomerLatestContractEndDateAsync
        Return MyBase.Channel.GetCustomerLatestContractEndDateAsync(intCustomerID, PhoneNumber, intNetworkID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Request-based form whose request type is GetCustomerLatestContractEndDateWithConnection and
    ''' whose response is GetCustomerLatestContractEndDateWithConnection1, unlike the
    ''' Request/Response naming used elsewhere in the class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCustomerLatestContractEndDate1(ByVal request As EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection) As EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection1 Implements EmailReaderService.ws.wsMainSoap.GetCustomerLatestContractEndDate1
        Return MyBase.Channel.GetCustomerLatestContractEndDate1(request)
    End Function
    
    ''' <summary>
    ''' Copies five values into the request. For example, GetCustomerLatestContractEndDate1(7,
    ''' "555", "D1", 3, 2) sends intCustomerID 7, PhoneNumber "555", dealerCode "D1", ConnectionID 3
    ''' and NetworkID 2, then returns the DataSet from the response.
    ''' </summary>
    Public Function GetCustomerLatestContractEndDate1(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection = New EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection()
        inValue.intCustomerID = intCustomerID
        inValue.PhoneNumber = PhoneNumber
        inValue.dealerCode = dealerCode
        inValue.ConnectionID = ConnectionID
        inValue.NetworkID = NetworkID
        ' Interface dispatch reaches the request-based GetCustomerLatestContractEndDate1 above,
        ' which forwards to the channel.
        Dim retVal As EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection1 = CType(Me,EmailReaderService.ws.wsMainSoap).GetCustomerLatestContractEndDate1(inValue)
        ' The result member is named GetCustomerLatestContractEndDateWithConnectionResult, not
        ' after the method, so code reading the Async response must use this name too.
        Return retVal.GetCustomerLatestContractEndDateWithConnectionResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, passed straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCustomerLatestContractEndDate1Async(ByVal request As EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection1) Implements EmailReaderService.ws.wsMainSoap.GetCustomerLatestContractEndDate1Async
        Return MyBase.Channel.GetCustomerLatestContractEndDate1Async(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form returning the WithConnection1 response Task; unwrap
    ''' GetCustomerLatestContractEndDateWithConnectionResult after awaiting.
    ''' </summary>
    Public Function GetCustomerLatestContractEndDate1Async(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection1)
    Dim inValue As EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection = New EmailReaderService.ws.GetCustomerLatestContractEndDateWithConnection()
    inValue.intCustomerID = intCustomerID
    inValue.PhoneNumber = PhoneNumber
    inValue.dealerCode = dealerCode
    inValue.ConnectionID = ConnectionID
    inValue.NetworkID = NetworkID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).GetCustomerLatestContractEndDate1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based form of CustomerInitialByteList implementing the interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerInitialByteList(ByVal request As EmailReaderService.ws.CustomerInitialByteListRequest) As EmailReaderService.ws.CustomerInitialByteListResponse Implements EmailReaderService.ws.wsMainSoap.CustomerInitialByteList
        Return MyBase.Channel.CustomerInitialByteList(request)
    End Function
    
    ''' <summary>
    ''' Sends iCustomerID, iEmployeeID and strDealerCode, with no authentication object, and returns
    ''' CustomerInitialByteListResult as a raw byte array. It is the only byte operation in this
    ''' class that also carries an employee ID.
    ''' </summary>
    Public Function CustomerInitialByteList(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.CustomerInitialByteListRequest = New EmailReaderService.ws.CustomerInitialByteListRequest()
        inValue.iCustomerID = iCustomerID
        inValue.iEmployeeID = iEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch to the request-based member; channel exceptions propagate and no
        ' array is returned on failure.
        Dim retVal As EmailReaderService.ws.CustomerInitialByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerInitialByteList(inValue)
        Return retVal.CustomerInitialByteListResult
    End Function
    
    ''' <summary>
    ''' Hidden Async request form, forwarded to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerInitialByteListAsync(ByVal request As EmailReaderService.ws.CustomerInitialByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerInitialByteListResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerInitialByteListAsync
        Return MyBase.Channel.CustomerInitialByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of CustomerInitialByteListResponse); the bytes are in
    ''' CustomerInitialByteListResult once it completes.
    ''' </summary>
    Public Function CustomerInitialByteListAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerInitialByteListResponse)
    Dim inValue As EmailReaderService.ws.CustomerInitialByteListRequest = New EmailReaderService.ws.CustomerInitialByteListRequest()
    inValue.iCustomerID = iCustomerID
    inValue.iEmployeeID = iEmployeeID
    inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerInitialByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Eight positional search arguments. ibActive and ibPrepay are declared Integer, not Boolean,
    ''' and they sit among other Integer IDs, so a swap compiles and is sent as given. The dealer
    ''' code comes last.
    ''' </summary>
    Public Function ConnectionDefinitionSearch(ByVal sName As String, ByVal sAccountCode As String, ByVal ibActive As Integer, ByVal iNetworkID As Integer, ByVal iCountryID As Integer, ByVal ibPrepay As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionSearch
        Return MyBase.Channel.ConnectionDefinitionSearch(sName, sAccountCode, ibActive, iNetworkID, iCountryID, ibPrepay, iConnectionTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; keep its parameter order in step with the synchronous search and the interface.
    ''' </summary>
    Public Function ConnectionDefinitionSearchAsync(ByVal sName As String, ByVal sAccountCode As String, ByVal ibActive As Integer, ByVal iNetworkID As Integer, ByVal iCountryID As Integer, ByVal ibPrepay As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionSearchAsync
        Return MyBase.Channel.ConnectionDefinitionSearchAsync(sName, sAccountCode, ibActive, iNetworkID, iCountryID, ibPrepay, iConnectionTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists by SupplierID and dealer code, both forwarded unchanged; the DataSet comes back as
    ''' received.
    ''' </summary>
    Public Function ListConnectionDefinitionForServiceProvider(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionForServiceProvider
        Return MyBase.Channel.ListConnectionDefinitionForServiceProvider(SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form returning the channel's Task(Of DataSet) directly.
    ''' </summary>
    Public Function ListConnectionDefinitionForServiceProviderAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionForServiceProviderAsync
        Return MyBase.Channel.ListConnectionDefinitionForServiceProviderAsync(SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists by iSychronisingID and dealer code, forwarded to the channel unchanged; the DataSet
    ''' comes back as received.
    ''' </summary>
    Public Function ListConnectionDefinitionForSychronisingID(ByVal iSychronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionForSychronisingID
        Return MyBase.Channel.ListConnectionDefinitionForSychronisingID(iSychronisingID, strDealerCode)
    End Function
    
End Class
