
' Exposes the remote wsMainSoap operations to local code through the WCF ClientBase channel. The
' operations cover customer addresses, contacts, types and searches, dealer searches, and
' sale-related customer and dealer lists. Each operation has a contract member that passes its
' argument straight to MyBase.Channel. Many also have a public overload that takes separate
' arguments, copies them into a new request message object, and calls the contract member through
' an interface cast. The synchronous overloads unwrap the response and return only its result
' property, while the asynchronous overloads return the task for the whole response message, which
' the caller must unwrap after awaiting.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Asynchronous overload with separate arguments. It sends the id, dealer code and status flag
    ''' as one CustomerAddressListCompressedWithActiveFlag message. The awaited value is the
    ''' CustomerAddressListCompressedWithActiveFlag1 response object, not its payload, so the caller
    ''' reads the result property from that object. The request type has no suffix, and the response
    ''' type carries the trailing 1.
    ''' </summary>
    Public Function CustomerAddressListCompressed1Async(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag1) 
        ' A new request object is built on every call, so concurrent or repeated calls never share
        ' request state, and each call's fields come only from its own arguments.
        Dim inValue As EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag = New EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        inValue.bStatus = bStatus
        ' The cast to the contract interface sends the call to the member that implements
        ' wsMainSoap.CustomerAddressListCompressed1Async, rather than to this overload of the same
        ' name. That member in turn hands the request to the channel. The returned task is passed
        ' through without being awaited, so any fault shows up when the caller awaits it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAddressListCompressed1Async(inValue)
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this request-message form from IntelliSense under default
    ''' editor settings, so callers normally see the overload with separate arguments below. The
    ''' hidden form stays public and can be called when a caller already has a built
    ''' CustomerAddressByteListRequest.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAddressByteList(ByVal request As EmailReaderService.ws.CustomerAddressByteListRequest) As EmailReaderService.ws.CustomerAddressByteListResponse Implements EmailReaderService.ws.wsMainSoap.CustomerAddressByteList
        ' MyBase.Channel is the proxy that ClientBase keeps for the contract, and ClientBase opens
        ' it on first use if it has not been opened yet. Nothing is caught here, so a
        ' FaultException or communication error raised by the channel reaches the caller
        ' unchanged.
        Return MyBase.Channel.CustomerAddressByteList(request)
    End Function
    
    ''' <summary>
    ''' Returns the payload bytes exactly as the response's CustomerAddressByteListResult holds
    ''' them. This wrapper does no decoding, copying or length checking, so any interpretation of
    ''' the array belongs to the caller.
    ''' </summary>
    Public Function CustomerAddressByteList(ByVal iID As Integer, ByVal strDealerCode As String) As Byte() 
        Dim inValue As EmailReaderService.ws.CustomerAddressByteListRequest = New EmailReaderService.ws.CustomerAddressByteListRequest()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        ' Going through the interface rather than calling MyBase.Channel directly keeps this
        ' overload on the same path as the request-message form. Anything added to that form later
        ' also applies to calls made with separate arguments.
        Dim retVal As EmailReaderService.ws.CustomerAddressByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAddressByteList(inValue)
        ' Only the result property of the response is handed back. Any other members the response
        ' message may carry are dropped at this point.
        Return retVal.CustomerAddressByteListResult
    End Function
    
    ''' <summary>
    ''' Task-returning request-message form. It returns the channel's task for the full
    ''' CustomerAddressByteListResponse, and no continuation is attached here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAddressByteListAsync(ByVal request As EmailReaderService.ws.CustomerAddressByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressByteListResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerAddressByteListAsync
        Return MyBase.Channel.CustomerAddressByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload above, which returns Byte(), this one yields the whole
    ''' CustomerAddressByteListResponse. After awaiting, the caller reads
    ''' CustomerAddressByteListResult to reach the same bytes.
    ''' </summary>
    Public Function CustomerAddressByteListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressByteListResponse) 
        Dim inValue As EmailReaderService.ws.CustomerAddressByteListRequest = New EmailReaderService.ws.CustomerAddressByteListRequest()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        ' The interface cast selects the contract member CustomerAddressByteListAsync(request).
        ' Without it, overload resolution on Me could bind to a different public overload if the
        ' parameter lists ever matched.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAddressByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden request-message form for the sale variant. It passes a caller-built
    ''' CustomerAddressByteListForSaleRequest to the channel untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAddressByteListForSale(ByVal request As EmailReaderService.ws.CustomerAddressByteListForSaleRequest) As EmailReaderService.ws.CustomerAddressByteListForSaleResponse Implements EmailReaderService.ws.wsMainSoap.CustomerAddressByteListForSale
        Return MyBase.Channel.CustomerAddressByteListForSale(request)
    End Function
    
    ''' <summary>
    ''' The four arguments map one-to-one onto request fields of the same names. iID, iChannelID and
    ''' iSaleOrderID are all Integer, so passing them in the wrong order still compiles but sends
    ''' the values to the wrong fields. Zero values are copied as they are, with no substitution.
    ''' </summary>
    Public Function CustomerAddressByteListForSale(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As Byte() 
        Dim inValue As EmailReaderService.ws.CustomerAddressByteListForSaleRequest = New EmailReaderService.ws.CustomerAddressByteListForSaleRequest()
        inValue.iID = iID
        inValue.iChannelID = iChannelID
        inValue.iSaleOrderID = iSaleOrderID
        inValue.strDealerCode = strDealerCode
        ' The response is read synchronously, so this call blocks the current thread until the
        ' channel returns or fails.
        Dim retVal As EmailReaderService.ws.CustomerAddressByteListForSaleResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAddressByteListForSale(inValue)
        Return retVal.CustomerAddressByteListForSaleResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full CustomerAddressByteListForSaleResponse. The caller
    ''' takes CustomerAddressByteListForSaleResult from it after awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerAddressByteListForSaleAsync(ByVal request As EmailReaderService.ws.CustomerAddressByteListForSaleRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressByteListForSaleResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerAddressByteListForSaleAsync
        Return MyBase.Channel.CustomerAddressByteListForSaleAsync(request)
    End Function
    
    ''' <summary>
    ''' The field assignments below must stay in step with the synchronous overload above. Both
    ''' build the same CustomerAddressByteListForSaleRequest shape, so a change to one without the
    ''' other makes the two paths send different messages.
    ''' </summary>
    Public Function CustomerAddressByteListForSaleAsync(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressByteListForSaleResponse) 
        Dim inValue As EmailReaderService.ws.CustomerAddressByteListForSaleRequest = New EmailReaderService.ws.CustomerAddressByteListForSaleRequest()
        inValue.iID = iID
        inValue.iChannelID = iChannelID
        inValue.iSaleOrderID = iSaleOrderID
        inValue.strDealerCode = strDealerCode
        ' The request goes to the contract's async member and the task comes back unawaited. Any
        ' exception from the service is therefore seen only when the caller awaits or inspects the
        ' task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerAddressByteListForSaleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This operation's contract takes plain arguments instead of a wrapped request message. The
    ''' class therefore has a single visible form that passes all four values to the channel in the
    ''' same order and returns the DataSet as it arrives.
    ''' </summary>
    Public Function CustomerTypeList(ByVal iCustomerTypeID As Integer, ByVal bDisplayInCustomer As Boolean, ByVal bDisplayInDealer As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerTypeList
        Return MyBase.Channel.CustomerTypeList(iCustomerTypeID, bDisplayInCustomer, bDisplayInDealer, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes the same four arguments in the same order as the synchronous form. The task's DataSet
    ''' is the direct result, so no unwrapping is needed after awaiting.
    ''' </summary>
    Public Function CustomerTypeListAsync(ByVal iCustomerTypeID As Integer, ByVal bDisplayInCustomer As Boolean, ByVal bDisplayInDealer As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerTypeListAsync
        Return MyBase.Channel.CustomerTypeListAsync(iCustomerTypeID, bDisplayInCustomer, bDisplayInDealer, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract member with plain arguments that returns the DataSet from the channel as it
    ''' arrives. The compressed variant further down returns bytes for the same iID and
    ''' strDealerCode pair.
    ''' </summary>
    Public Function CustomerContactList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerContactList
        Return MyBase.Channel.CustomerContactList(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the contact list call. The order of iID and strDealerCode must match the
    ''' contract signature, since the two are passed positionally.
    ''' </summary>
    Public Function CustomerContactListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerContactListAsync
        Return MyBase.Channel.CustomerContactListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden request-message form of the compressed contact list. It accepts a prebuilt
    ''' CustomerContactListCompressedRequest and forwards it without inspecting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerContactListCompressed(ByVal request As EmailReaderService.ws.CustomerContactListCompressedRequest) As EmailReaderService.ws.CustomerContactListCompressedResponse Implements EmailReaderService.ws.wsMainSoap.CustomerContactListCompressed
        Return MyBase.Channel.CustomerContactListCompressed(request)
    End Function
    
    ''' <summary>
    ''' Returns the raw CustomerContactListCompressedResult array. Any unpacking of those bytes
    ''' happens outside this class, and this method returns whatever array the response holds.
    ''' </summary>
    Public Function CustomerContactListCompressed(ByVal iID As Integer, ByVal strDealerCode As String) As Byte() 
        Dim inValue As EmailReaderService.ws.CustomerContactListCompressedRequest = New EmailReaderService.ws.CustomerContactListCompressedRequest()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerContactListCompressedResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerContactListCompressed(inValue)
        Return retVal.CustomerContactListCompressedResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full CustomerContactListCompressedResponse, with the
    ''' payload still inside the response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerContactListCompressedAsync(ByVal request As EmailReaderService.ws.CustomerContactListCompressedRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerContactListCompressedResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerContactListCompressedAsync
        Return MyBase.Channel.CustomerContactListCompressedAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the byte-returning overload. The caller gets the response wrapper
    ''' rather than Byte() and must read CustomerContactListCompressedResult after awaiting.
    ''' </summary>
    Public Function CustomerContactListCompressedAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerContactListCompressedResponse) 
        Dim inValue As EmailReaderService.ws.CustomerContactListCompressedRequest = New EmailReaderService.ws.CustomerContactListCompressedRequest()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerContactListCompressedAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden request-message form of the sale search. It forwards a caller-built
    ''' CustomerSearchSaleRequest, including its authentication object, straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSale(ByVal request As EmailReaderService.ws.CustomerSearchSaleRequest) As EmailReaderService.ws.CustomerSearchSaleResponse Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSale
        Return MyBase.Channel.CustomerSearchSale(request)
    End Function
    
    ''' <summary>
    ''' The cCalritroAuthentication object is placed into the request as given. This wrapper
    ''' neither checks it nor fills in anything missing.
    ''' </summary>
    Public Function CustomerSearchSale(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String) As System.Data.DataSet 
        ' The request object is new for each call. Its four fields are filled from the arguments
        ' in the order they are declared, and the wrapper itself does not check any of them.
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleRequest = New EmailReaderService.ws.CustomerSearchSaleRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sLastName = sLastName
        inValue.sPostCode = sPostCode
        inValue.strDealerCode = strDealerCode
        ' The synchronous round trip blocks until the service replies. CustomerSearchSaleResult is
        ' then returned as the DataSet the caller sees.
        Dim retVal As EmailReaderService.ws.CustomerSearchSaleResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSale(inValue)
        Return retVal.CustomerSearchSaleResult
    End Function
    
    ''' <summary>
    ''' Task-returning request-message form. It hands back the channel's task for the whole
    ''' CustomerSearchSaleResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSaleAsync(ByVal request As EmailReaderService.ws.CustomerSearchSaleRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSaleAsync
        Return MyBase.Channel.CustomerSearchSaleAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same CustomerSearchSaleRequest as the synchronous overload, but returns the
    ''' response wrapper. After awaiting, CustomerSearchSaleResult holds the DataSet.
    ''' </summary>
    Public Function CustomerSearchSaleAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleResponse) 
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleRequest = New EmailReaderService.ws.CustomerSearchSaleRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sLastName = sLastName
        inValue.sPostCode = sPostCode
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface so that it reaches the contract member
        ' CustomerSearchSaleAsync(request) rather than this overload of the same name.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSaleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plain-argument contract member. CustomerID and DealerCode go to the channel positionally and
    ''' the DataSet comes back unchanged. The credit-terms variant below is a separate operation
    ''' with its own request message.
    ''' </summary>
    Public Function DealerListForSale(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerListForSale
        Return MyBase.Channel.DealerListForSale(CustomerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of DealerListForSale. It passes the same two arguments in the same order.
    ''' </summary>
    Public Function DealerListForSaleAsync(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerListForSaleAsync
        Return MyBase.Channel.DealerListForSaleAsync(CustomerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden contract member for the credit-terms variant. The request type is
    ''' DealerListForSaleWithCreditTerms, and the response type is
    ''' DealerListForSaleWithCreditTerms1, whose result property is
    ''' DealerListForSaleWithCreditTermsResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerListForSale1(ByVal request As EmailReaderService.ws.DealerListForSaleWithCreditTerms) As EmailReaderService.ws.DealerListForSaleWithCreditTerms1 Implements EmailReaderService.ws.wsMainSoap.DealerListForSale1
        Return MyBase.Channel.DealerListForSale1(request)
    End Function
    
    ''' <summary>
    ''' The only difference from DealerListForSale is the bCheckCreditTerms flag, which is copied
    ''' into the request as given. False is sent as false, not left out.
    ''' </summary>
    Public Function DealerListForSale1(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As System.Data.DataSet 
        Dim inValue As EmailReaderService.ws.DealerListForSaleWithCreditTerms = New EmailReaderService.ws.DealerListForSaleWithCreditTerms()
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.DealerCode = DealerCode
        ' The interface cast picks DealerListForSale1(request) from the contract. The response's
        ' DealerListForSaleWithCreditTermsResult is then returned as the DataSet.
        Dim retVal As EmailReaderService.ws.DealerListForSaleWithCreditTerms1 = CType(Me,EmailReaderService.ws.wsMainSoap).DealerListForSale1(inValue)
        Return retVal.DealerListForSaleWithCreditTermsResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full DealerListForSaleWithCreditTerms1 response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerListForSale1Async(ByVal request As EmailReaderService.ws.DealerListForSaleWithCreditTerms) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerListForSaleWithCreditTerms1) Implements EmailReaderService.ws.wsMainSoap.DealerListForSale1Async
        Return MyBase.Channel.DealerListForSale1Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same three-field request as the synchronous overload. The awaited value is the
    ''' response wrapper, so the caller reads DealerListForSaleWithCreditTermsResult from it.
    ''' </summary>
    Public Function DealerListForSale1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerListForSaleWithCreditTerms1) 
        Dim inValue As EmailReaderService.ws.DealerListForSaleWithCreditTerms = New EmailReaderService.ws.DealerListForSaleWithCreditTerms()
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerListForSale1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Passes 24 arguments straight through, positionally, to the contract member of the same
    ''' signature. Many neighbouring parameters share a type: SourceID and ApprovalStatus are both
    ''' Integer, and PostCode, Street and City are all String. Reordering them here or at a call
    ''' site still compiles but silently swaps search criteria.
    ''' </summary>
    Public Function DealerSearchForDisplay(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal SourceID As Integer, ByVal ApprovalStatus As Integer, ByVal bShowAll As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerSearchForDisplay
        ' The argument order in this call has to match the contract declaration exactly.
        ' DealerCode comes after LoggingEmpID and before SourceID, which differs from the position
        ' of DealerCode in the VAT-number searches below.
        Return MyBase.Channel.DealerSearchForDisplay(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, DealerCode, SourceID, ApprovalStatus, bShowAll)
    End Function
    
    ''' <summary>
    ''' Task form of DealerSearchForDisplay. The DataSet is the direct task result, and the 24
    ''' arguments are passed in the same order as the synchronous form.
    ''' </summary>
    Public Function DealerSearchForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal SourceID As Integer, ByVal ApprovalStatus As Integer, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerSearchForDisplayAsync
        Return MyBase.Channel.DealerSearchForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, DealerCode, SourceID, ApprovalStatus, bShowAll)
    End Function
    
    ''' <summary>
    ''' Takes 25 arguments. The first 20 match DealerSearchForDisplay, and then come VATNumber,
    ''' SaleEmployeeID, DealerCode, bDeleted and bShowAll. This method has no SourceID or
    ''' ApprovalStatus, so criteria written for the display search cannot simply be carried over.
    ''' </summary>
    Public Function DealerSearchWithVatNumberForDistribution(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SaleEmployeeID As Integer, ByVal DealerCode As String, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerSearchWithVatNumberForDistribution
        ' Pass-through in declaration order. SaleEmployeeID sits between VATNumber and DealerCode,
        ' so an Integer put in the wrong place still compiles but reaches the wrong parameter.
        Return MyBase.Channel.DealerSearchWithVatNumberForDistribution(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SaleEmployeeID, DealerCode, bDeleted, bShowAll)
    End Function
    
    ''' <summary>
    ''' Task form of the distribution search. It passes the same 25 arguments in the same order and
    ''' returns the DataSet directly.
    ''' </summary>
    Public Function DealerSearchWithVatNumberForDistributionAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SaleEmployeeID As Integer, ByVal DealerCode As String, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerSearchWithVatNumberForDistributionAsync
        Return MyBase.Channel.DealerSearchWithVatNumberForDistributionAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SaleEmployeeID, DealerCode, bDeleted, bShowAll)
    End Function
    
    ''' <summary>
    ''' Takes 26 arguments: the shared first 20, then VATNumber, SourceID, DealerCode,
    ''' ApprovalStatus, bDeleted and bShowAll. It is the only dealer search here that has both
    ''' SourceID and ApprovalStatus as well as bDeleted.
    ''' </summary>
    Public Function DealerSearchWithVatNumberForDisplay(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SourceID As Integer, ByVal DealerCode As String, ByVal ApprovalStatus As Integer, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerSearchWithVatNumberForDisplay
        ' Arguments go positionally to the channel. ApprovalStatus follows DealerCode here, while
        ' in DealerSearchForDisplay it follows SourceID, so code copied between the two calls
        ' needs care.
        Return MyBase.Channel.DealerSearchWithVatNumberForDisplay(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SourceID, DealerCode, ApprovalStatus, bDeleted, bShowAll)
    End Function
    
    ''' <summary>
    ''' Task form of the VAT-number display search. Its 26 arguments keep the synchronous order, and
    ''' the DataSet is the task's result.
    ''' </summary>
    Public Function DealerSearchWithVatNumberForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SourceID As Integer, ByVal DealerCode As String, ByVal ApprovalStatus As Integer, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerSearchWithVatNumberForDisplayAsync
        Return MyBase.Channel.DealerSearchWithVatNumberForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SourceID, DealerCode, ApprovalStatus, bDeleted, bShowAll)
    End Function
    
    ''' <summary>
    ''' Hidden request-message form of the customer search that filters by email. It forwards a
    ''' caller-built CustomerSearchForDisplayWithEmailRequest unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchForDisplayWithEmail(ByVal request As EmailReaderService.ws.CustomerSearchForDisplayWithEmailRequest) As EmailReaderService.ws.CustomerSearchForDisplayWithEmailResponse Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForDisplayWithEmail
        Return MyBase.Channel.CustomerSearchForDisplayWithEmail(request)
    End Function
    
    ''' <summary>
    ''' Copies 24 arguments into one request object: the 23 of CustomerSearchForDisplay plus
    ''' EmailAddress at the end. Because the values travel as named fields rather than by position
    ''' past this point, mistakes at the call site are limited to this method's own parameter order.
    ''' </summary>
    Public Function CustomerSearchForDisplayWithEmail(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal EmailAddress As String) As System.Data.DataSet 
        Dim inValue As EmailReaderService.ws.CustomerSearchForDisplayWithEmailRequest = New EmailReaderService.ws.CustomerSearchForDisplayWithEmailRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.FirstName = FirstName
        inValue.LastName = LastName
        inValue.Name = Name
        inValue.OrganisationName = OrganisationName
        inValue.CustomerCode = CustomerCode
        ' Birthday is a Date value type and cannot be Nothing, so every call sends some date. If
        ' the caller passes nothing meaningful, the value is Date's default of 1 January year 1 at
        ' midnight, and how the service treats that value is decided remotely.
        inValue.Birthday = Birthday
        inValue.Reference = Reference
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.Street = Street
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Mobile = Mobile
        inValue.Phone = Phone
        inValue.CustomerTypeID = CustomerTypeID
        inValue.LoggingEmpID = LoggingEmpID
        inValue.DealerCode = DealerCode
        inValue.NetworkReference = NetworkReference
        inValue.bDeleted = bDeleted
        inValue.AccountManagerID = AccountManagerID
        inValue.SourceID = SourceID
        inValue.bShowAll = bShowAll
        ' EmailAddress is the only field that sets this request apart from
        ' CustomerSearchForDisplayRequest. Leaving it out here would make the call behave like the
        ' plain display search, as far as the client is concerned.
        inValue.EmailAddress = EmailAddress
        ' Sends the request through the contract member and blocks for the reply.
        ' CustomerSearchForDisplayWithEmailResult is then returned as the DataSet.
        Dim retVal As EmailReaderService.ws.CustomerSearchForDisplayWithEmailResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForDisplayWithEmail(inValue)
        Return retVal.CustomerSearchForDisplayWithEmailResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full CustomerSearchForDisplayWithEmailResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchForDisplayWithEmailAsync(ByVal request As EmailReaderService.ws.CustomerSearchForDisplayWithEmailRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForDisplayWithEmailResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForDisplayWithEmailAsync
        Return MyBase.Channel.CustomerSearchForDisplayWithEmailAsync(request)
    End Function
    
    ''' <summary>
    ''' Mirrors the synchronous overload field for field. Any new search field has to be added to
    ''' both, or the two paths send different criteria for the same inputs.
    ''' </summary>
    Public Function CustomerSearchForDisplayWithEmailAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal EmailAddress As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForDisplayWithEmailResponse) 
        Dim inValue As EmailReaderService.ws.CustomerSearchForDisplayWithEmailRequest = New EmailReaderService.ws.CustomerSearchForDisplayWithEmailRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.FirstName = FirstName
        inValue.LastName = LastName
        inValue.Name = Name
        inValue.OrganisationName = OrganisationName
        inValue.CustomerCode = CustomerCode
        inValue.Birthday = Birthday
        inValue.Reference = Reference
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.Street = Street
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Mobile = Mobile
        inValue.Phone = Phone
        inValue.CustomerTypeID = CustomerTypeID
        inValue.LoggingEmpID = LoggingEmpID
        inValue.DealerCode = DealerCode
        inValue.NetworkReference = NetworkReference
        inValue.bDeleted = bDeleted
        inValue.AccountManagerID = AccountManagerID
        inValue.SourceID = SourceID
        inValue.bShowAll = bShowAll
        inValue.EmailAddress = EmailAddress
        ' The result is the response wrapper, so after awaiting the caller reads
        ' CustomerSearchForDisplayWithEmailResult to get the DataSet.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForDisplayWithEmailAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden request-message form of the base customer display search. It forwards
    ''' CustomerSearchForDisplayRequest as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchForDisplay(ByVal request As EmailReaderService.ws.CustomerSearchForDisplayRequest) As EmailReaderService.ws.CustomerSearchForDisplayResponse Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForDisplay
        Return MyBase.Channel.CustomerSearchForDisplay(request)
    End Function
    
    ''' <summary>
    ''' The base customer search with 23 arguments. The email variant above and the
    ''' CustomerSearchForDisplay1 variant below each add one trailing field to this same set and use
    ''' their own request types.
    ''' </summary>
    Public Function CustomerSearchForDisplay(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean) As System.Data.DataSet 
        Dim inValue As EmailReaderService.ws.CustomerSearchForDisplayRequest = New EmailReaderService.ws.CustomerSearchForDisplayRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.FirstName = FirstName
        inValue.LastName = LastName
        inValue.Name = Name
        inValue.OrganisationName = OrganisationName
        inValue.CustomerCode = CustomerCode
        inValue.Birthday = Birthday
        inValue.Reference = Reference
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.Street = Street
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Mobile = Mobile
        inValue.Phone = Phone
        inValue.CustomerTypeID = CustomerTypeID
        inValue.LoggingEmpID = LoggingEmpID
        inValue.DealerCode = DealerCode
        inValue.NetworkReference = NetworkReference
        inValue.bDeleted = bDeleted
        inValue.AccountManagerID = AccountManagerID
        inValue.SourceID = SourceID
        inValue.bShowAll = bShowAll
        ' The interface cast reaches CustomerSearchForDisplay(request). The overload that takes
        ' separate arguments has the same name, so only the cast makes sure the request-message
        ' form is called.
        Dim retVal As EmailReaderService.ws.CustomerSearchForDisplayResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForDisplay(inValue)
        Return retVal.CustomerSearchForDisplayResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full CustomerSearchForDisplayResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchForDisplayAsync(ByVal request As EmailReaderService.ws.CustomerSearchForDisplayRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForDisplayResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForDisplayAsync
        Return MyBase.Channel.CustomerSearchForDisplayAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same 23 fields as the synchronous overload. The caller gets the response wrapper
    ''' and reads CustomerSearchForDisplayResult after awaiting.
    ''' </summary>
    Public Function CustomerSearchForDisplayAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForDisplayResponse) 
        Dim inValue As EmailReaderService.ws.CustomerSearchForDisplayRequest = New EmailReaderService.ws.CustomerSearchForDisplayRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.FirstName = FirstName
        inValue.LastName = LastName
        inValue.Name = Name
        inValue.OrganisationName = OrganisationName
        inValue.CustomerCode = CustomerCode
        inValue.Birthday = Birthday
        inValue.Reference = Reference
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.Street = Street
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Mobile = Mobile
        inValue.Phone = Phone
        inValue.CustomerTypeID = CustomerTypeID
        inValue.LoggingEmpID = LoggingEmpID
        inValue.DealerCode = DealerCode
        inValue.NetworkReference = NetworkReference
        inValue.bDeleted = bDeleted
        inValue.AccountManagerID = AccountManagerID
        inValue.SourceID = SourceID
        inValue.bShowAll = bShowAll
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForDisplayAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden contract member for the variant whose request type is
    ''' CustomerSearchForDisplayWithOpprtunityPhoneNo and whose response type is the same name with
    ''' a trailing 1. Those spellings must be kept exactly, since the types are referred to by them.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchForDisplay1(ByVal request As EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo) As EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo1 Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForDisplay1
        Return MyBase.Channel.CustomerSearchForDisplay1(request)
    End Function
    
    ''' <summary>
    ''' Copies the 23 base search fields plus OpprPhoneNumber. Apart from that last field, the
    ''' request is built exactly like CustomerSearchForDisplay's, but it is sent as a different
    ''' operation.
    ''' </summary>
    Public Function CustomerSearchForDisplay1(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String) As System.Data.DataSet 
        Dim inValue As EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo = New EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.FirstName = FirstName
        inValue.LastName = LastName
        inValue.Name = Name
        inValue.OrganisationName = OrganisationName
        inValue.CustomerCode = CustomerCode
        inValue.Birthday = Birthday
        inValue.Reference = Reference
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.Street = Street
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Mobile = Mobile
        inValue.Phone = Phone
        inValue.CustomerTypeID = CustomerTypeID
        inValue.LoggingEmpID = LoggingEmpID
        inValue.DealerCode = DealerCode
        inValue.NetworkReference = NetworkReference
        inValue.bDeleted = bDeleted
        inValue.AccountManagerID = AccountManagerID
        inValue.SourceID = SourceID
        inValue.bShowAll = bShowAll
        ' OpprPhoneNumber is the one field that separates this request from the base search. It is
        ' copied as given, including when it is Nothing.
        inValue.OpprPhoneNumber = OpprPhoneNumber
        Dim retVal As EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo1 = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForDisplay1(inValue)
        ' The result property is named after the request type,
        ' CustomerSearchForDisplayWithOpprtunityPhoneNoResult, not after the method name
        ' CustomerSearchForDisplay1.
        Return retVal.CustomerSearchForDisplayWithOpprtunityPhoneNoResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full CustomerSearchForDisplayWithOpprtunityPhoneNo1
    ''' response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchForDisplay1Async(ByVal request As EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo1) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForDisplay1Async
        Return MyBase.Channel.CustomerSearchForDisplay1Async(request)
    End Function
    
    ''' <summary>
    ''' Task form of the phone-number search. It builds the same 24-field request as the synchronous
    ''' overload, and the awaited response still has to be unwrapped by the caller.
    ''' </summary>
    Public Function CustomerSearchForDisplay1Async(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo1) 
        Dim inValue As EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo = New EmailReaderService.ws.CustomerSearchForDisplayWithOpprtunityPhoneNo()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.FirstName = FirstName
        inValue.LastName = LastName
        inValue.Name = Name
        inValue.OrganisationName = OrganisationName
        inValue.CustomerCode = CustomerCode
        inValue.Birthday = Birthday
        inValue.Reference = Reference
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.Street = Street
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Mobile = Mobile
        inValue.Phone = Phone
        inValue.CustomerTypeID = CustomerTypeID
        inValue.LoggingEmpID = LoggingEmpID
        inValue.DealerCode = DealerCode
        inValue.NetworkReference = NetworkReference
        inValue.bDeleted = bDeleted
        inValue.AccountManagerID = AccountManagerID
        inValue.SourceID = SourceID
        inValue.bShowAll = bShowAll
        inValue.OpprPhoneNumber = OpprPhoneNumber
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForDisplay1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden request-message form. It forwards a caller-built CustomerListForSaleRequest to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForSale(ByVal request As EmailReaderService.ws.CustomerListForSaleRequest) As EmailReaderService.ws.CustomerListForSaleResponse Implements EmailReaderService.ws.wsMainSoap.CustomerListForSale
        Return MyBase.Channel.CustomerListForSale(request)
    End Function
    
    ''' <summary>
    ''' Packs the authentication object, CustomerID and DealerCode into a new
    ''' CustomerListForSaleRequest, sends it synchronously, and returns CustomerListForSaleResult.
    ''' </summary>
    Public Function CustomerListForSale(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet 
        Dim inValue As EmailReaderService.ws.CustomerListForSaleRequest = New EmailReaderService.ws.CustomerListForSaleRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.DealerCode = DealerCode
        Dim retVal As EmailReaderService.ws.CustomerListForSaleResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForSale(inValue)
        Return retVal.CustomerListForSaleResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full CustomerListForSaleResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForSaleAsync(ByVal request As EmailReaderService.ws.CustomerListForSaleRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForSaleResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListForSaleAsync
        Return MyBase.Channel.CustomerListForSaleAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same three-field request as the synchronous overload. The awaited value is the
    ''' response wrapper.
    ''' </summary>
    Public Function CustomerListForSaleAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForSaleResponse) 
        Dim inValue As EmailReaderService.ws.CustomerListForSaleRequest = New EmailReaderService.ws.CustomerListForSaleRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForSaleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden contract member for the credit-terms variant of the customer sale list. The request
    ''' type is CustomerListForSaleWithCheckCreditTerms and the response type is
    ''' CustomerListForSaleWithCheckCreditTerms1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForSale1(ByVal request As EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms) As EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms1 Implements EmailReaderService.ws.wsMainSoap.CustomerListForSale1
        Return MyBase.Channel.CustomerListForSale1(request)
    End Function
    
    ''' <summary>
    ''' Matches CustomerListForSale except for the added bCheckCreditTerms field. The result is
    ''' taken from CustomerListForSaleWithCheckCreditTermsResult rather than from a property named
    ''' after the method.
    ''' </summary>
    Public Function CustomerListForSale1(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As System.Data.DataSet 
        Dim inValue As EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms = New EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        ' The flag is copied as given. With False, the request still carries the field with a
        ' false value.
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.DealerCode = DealerCode
        Dim retVal As EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms1 = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForSale1(inValue)
        Return retVal.CustomerListForSaleWithCheckCreditTermsResult
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full CustomerListForSaleWithCheckCreditTerms1 response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForSale1Async(ByVal request As EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms1) Implements EmailReaderService.ws.wsMainSoap.CustomerListForSale1Async
        Return MyBase.Channel.CustomerListForSale1Async(request)
    End Function
    
    ''' <summary>
    ''' Fills the same four fields as the synchronous overload. After awaiting, the caller reads
    ''' CustomerListForSaleWithCheckCreditTermsResult from the response.
    ''' </summary>
    Public Function CustomerListForSale1Async(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms1) 
        Dim inValue As EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms = New EmailReaderService.ws.CustomerListForSaleWithCheckCreditTerms()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForSale1Async(inValue)
    End Function
    
    ''' <summary>
    ''' In this class, the advanced sale search is available only in its request-message form.
    ''' Callers build a CustomerSearchSaleAdvance themselves and receive the whole
    ''' CustomerSearchSaleAdvance1 response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSaleAdvanced(ByVal request As EmailReaderService.ws.CustomerSearchSaleAdvance) As EmailReaderService.ws.CustomerSearchSaleAdvance1 Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSaleAdvanced
        ' The request is forwarded as it is and the response is returned as it is. Nothing is
        ' copied, checked or unwrapped on this path.
        Return MyBase.Channel.CustomerSearchSaleAdvanced(request)
    End Function
    
End Class
