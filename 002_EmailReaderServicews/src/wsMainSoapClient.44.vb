
' Turns local calls into calls on the wsMainSoap SOAP service through the WCF channel that
' ClientBase owns, and hands back what the service answers, mostly DataSets. The customer
' operations, apart from CustomerConnectionSelect, are wrapped. A request-taking overload, marked
' EditorBrowsable Advanced, implements the interface and passes a message object to
' MyBase.Channel. A flattened overload, with one parameter per message field, fills a new request
' object, calls the interface member on Me and unwraps the Result member of the response. The
' supplier, product, price protection and handset tariff operations, plus
' CustomerConnectionSelect, pass their arguments straight to the channel. These members read and
' write no fields of their own, so no call depends on an earlier one, and nothing here catches
' channel errors: they reach the caller as exceptions.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Copies its fourteen arguments, one to one, into a CustomerSearchSaleAdvance message and
    ''' returns only the DataSet from the reply. Birthday, CountryID, Active and CustomerTypeID are
    ''' value types, so they always go out with a value: passing Nothing for Birthday gives
    ''' Date.MinValue, and 0 or False is sent as that value rather than left out. The strings are
    ''' assigned as given, and nothing here trims, checks or replaces them.
    ''' </summary>
    Public Function CustomerSearchSaleAdvanced(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' A fresh request object is built on every call, so no field from an earlier search can
        ' carry over into this one.
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleAdvance = New EmailReaderService.ws.CustomerSearchSaleAdvance()
        ' The authentication object is assigned like any other field and never inspected here, so
        ' whatever the caller passes, Nothing included, is what goes on the message.
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.Name = Name
        inValue.Postcode = Postcode
        inValue.Mobile = Mobile
        inValue.CustomerCode = CustomerCode
        inValue.Company = Company
        inValue.Phone = Phone
        inValue.Street = Street
        inValue.Birthday = Birthday
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Active = Active
        inValue.CustomerTypeID = CustomerTypeID
        ' Each assignment sets a separate member of the message, so their order does not matter;
        ' what matters is that all of them are done before the call below reads the message.
        inValue.strDealerCode = strDealerCode
        ' Calling through the wsMainSoap interface always succeeds as a cast, because this class
        ' implements it. It lands on the request-taking overload, which passes the message to
        ' MyBase.Channel. The call blocks until the reply or an error arrives, and a fault,
        ' timeout or communication error comes out here as an exception.
        Dim retVal As EmailReaderService.ws.CustomerSearchSaleAdvance1 = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSaleAdvanced(inValue)
        ' The caller receives only the DataSet in CustomerSearchSaleAdvanceResult; to get the
        ' whole response object, call the request-taking overload instead.
        Return retVal.CustomerSearchSaleAdvanceResult
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this overload from member lists in editors set to hide
    ''' advanced members; it stays public and callable, and the same holds for every request-taking
    ''' overload below that carries this attribute.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSaleAdvancedAsync(ByVal request As EmailReaderService.ws.CustomerSearchSaleAdvance) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleAdvance1) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSaleAdvancedAsync
        ' The channel's task is returned untouched, with no await or continuation, so its result
        ' is the whole CustomerSearchSaleAdvance1 message rather than the DataSet.
        Return MyBase.Channel.CustomerSearchSaleAdvancedAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous flattened overload, this one returns the response message, not the
    ''' DataSet. For example, after r = Await client.CustomerSearchSaleAdvancedAsync(auth, ...), the
    ''' DataSet is r.CustomerSearchSaleAdvanceResult.
    ''' </summary>
    Public Function CustomerSearchSaleAdvancedAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleAdvance1)
        ' The message is filled in full before any task exists, so only the values held by the
        ' arguments at this moment are copied onto it.
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleAdvance = New EmailReaderService.ws.CustomerSearchSaleAdvance()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.Name = Name
        inValue.Postcode = Postcode
        inValue.Mobile = Mobile
        inValue.CustomerCode = CustomerCode
        inValue.Company = Company
        inValue.Phone = Phone
        inValue.Street = Street
        inValue.Birthday = Birthday
        inValue.City = City
        inValue.CountryID = CountryID
        inValue.Active = Active
        inValue.CustomerTypeID = CustomerTypeID
        inValue.strDealerCode = strDealerCode
        ' This goes through the interface to the Implements overload above and returns its task as
        ' is; this method adds no waiting of its own.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSaleAdvancedAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSaleForID(ByVal request As EmailReaderService.ws.CustomerSearchSaleForIDRequest) As EmailReaderService.ws.CustomerSearchSaleForIDResponse Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSaleForID
        ' This is the request-level entry point. It takes a CustomerSearchSaleForIDRequest the
        ' caller has filled and returns the whole CustomerSearchSaleForIDResponse, and the
        ' flattened overload below is built on top of it.
        Return MyBase.Channel.CustomerSearchSaleForID(request)
    End Function
    
    ''' <summary>
    ''' Looks up by a single CustomerID. The ID is sent as given, 0 or negative included, because
    ''' nothing here range-checks it.
    ''' </summary>
    Public Function CustomerSearchSaleForID(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleForIDRequest = New EmailReaderService.ws.CustomerSearchSaleForIDRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.strDealerCode = strDealerCode
        ' The interface call dispatches to the request-level overload above, so the flattened and
        ' request-level forms always reach the same channel operation.
        Dim retVal As EmailReaderService.ws.CustomerSearchSaleForIDResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSaleForID(inValue)
        ' Only CustomerSearchSaleForIDResult is passed back to the caller.
        Return retVal.CustomerSearchSaleForIDResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSaleForIDAsync(ByVal request As EmailReaderService.ws.CustomerSearchSaleForIDRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleForIDResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSaleForIDAsync
        Return MyBase.Channel.CustomerSearchSaleForIDAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields CustomerSearchSaleForIDResponse; after awaiting, read
    ''' CustomerSearchSaleForIDResult to get the DataSet.
    ''' </summary>
    Public Function CustomerSearchSaleForIDAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleForIDResponse)
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleForIDRequest = New EmailReaderService.ws.CustomerSearchSaleForIDRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSaleForIDAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSaleForID1(ByVal request As EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms) As EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms1 Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSaleForID1
        ' CustomerSearchSaleForID1 sends CustomerSearchSaleForIDWithCreditTerms rather than
        ' CustomerSearchSaleForIDRequest, so it reaches a different operation from
        ' CustomerSearchSaleForID despite the shared stem.
        Return MyBase.Channel.CustomerSearchSaleForID1(request)
    End Function
    
    ''' <summary>
    ''' Takes the same arguments as CustomerSearchSaleForID plus bCheckCreditTerms. The 1 suffix
    ''' selects a different message type, so switching between the two overload families changes
    ''' which operation the service receives, not just one flag.
    ''' </summary>
    Public Function CustomerSearchSaleForID1(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms = New EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        ' A Boolean always carries a value, so False is sent explicitly; this overload cannot
        ' leave the flag unset.
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms1 = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSaleForID1(inValue)
        ' The result member is named after the message,
        ' CustomerSearchSaleForIDWithCreditTermsResult, not after the method. A caller of
        ' CustomerSearchSaleForID1Async must read this same name after awaiting.
        Return retVal.CustomerSearchSaleForIDWithCreditTermsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerSearchSaleForID1Async(ByVal request As EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms1) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchSaleForID1Async
        Return MyBase.Channel.CustomerSearchSaleForID1Async(request)
    End Function
    
    ''' <summary>
    ''' This is the asynchronous twin of the overload above: the same four fields are filled in the
    ''' same way, but the task yields the CustomerSearchSaleForIDWithCreditTerms1 message rather
    ''' than the DataSet.
    ''' </summary>
    Public Function CustomerSearchSaleForID1Async(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms1)
        Dim inValue As EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms = New EmailReaderService.ws.CustomerSearchSaleForIDWithCreditTerms()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchSaleForID1Async(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerTypeList1(ByVal request As EmailReaderService.ws.CustomerTypeListOverRide) As EmailReaderService.ws.CustomerTypeListOverRide1 Implements EmailReaderService.ws.wsMainSoap.CustomerTypeList1
        ' This request-level form takes a CustomerTypeListOverRide the caller fills, including its
        ' CurtomerID member, and returns the whole CustomerTypeListOverRide1.
        Return MyBase.Channel.CustomerTypeList1(request)
    End Function
    
    ''' <summary>
    ''' Unlike the other customer calls, this one sends no cCalritroAuthentication, only the ID
    ''' and the dealer code. CurtomerID is spelled as on the request message. The parameter name
    ''' could change on its own, but the inValue member name belongs to the message type.
    ''' </summary>
    Public Function CustomerTypeList1(ByVal CurtomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerTypeListOverRide = New EmailReaderService.ws.CustomerTypeListOverRide()
        inValue.CurtomerID = CurtomerID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerTypeListOverRide1 = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerTypeList1(inValue)
        ' Returns CustomerTypeListOverRideResult; a caller of CustomerTypeList1Async reads the
        ' same member after awaiting.
        Return retVal.CustomerTypeListOverRideResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerTypeList1Async(ByVal request As EmailReaderService.ws.CustomerTypeListOverRide) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerTypeListOverRide1) Implements EmailReaderService.ws.wsMainSoap.CustomerTypeList1Async
        Return MyBase.Channel.CustomerTypeList1Async(request)
    End Function
    
    ''' <summary>
    ''' This takes the same two arguments as the synchronous form, with no authentication object.
    ''' The task yields CustomerTypeListOverRide1, whose CustomerTypeListOverRideResult holds the
    ''' DataSet.
    ''' </summary>
    Public Function CustomerTypeList1Async(ByVal CurtomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerTypeListOverRide1)
        Dim inValue As EmailReaderService.ws.CustomerTypeListOverRide = New EmailReaderService.ws.CustomerTypeListOverRide()
        inValue.CurtomerID = CurtomerID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerTypeList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' This operation is not wrapped. The arguments go straight to the channel, with no request
    ''' object and no cCalritroAuthentication. bActive, bClawedBack, bExpired and bAll are
    ''' adjacent Booleans, so shuffling their order does not cause a compile error.
    ''' </summary>
    Public Function CustomerConnectionSelect(ByVal CustomerID As Integer, ByVal bActive As Boolean, ByVal bClawedBack As Boolean, ByVal bExpired As Boolean, ByVal bAll As Boolean, ByVal IMEI As String, ByVal PhoneNumber As String, ByVal bTerminated As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerConnectionSelect
        ' IMEI and PhoneNumber are also adjacent Strings, so passing them in each other's place
        ' compiles and sends each value under the other name; the DataSet comes straight from the
        ' channel with no unwrapping.
        Return MyBase.Channel.CustomerConnectionSelect(CustomerID, bActive, bClawedBack, bExpired, bAll, IMEI, PhoneNumber, bTerminated, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Because this operation is not wrapped, its task yields the DataSet itself, while the tasks
    ''' of the wrapped customer calls yield a response message.
    ''' </summary>
    Public Function CustomerConnectionSelectAsync(ByVal CustomerID As Integer, ByVal bActive As Boolean, ByVal bClawedBack As Boolean, ByVal bExpired As Boolean, ByVal bAll As Boolean, ByVal IMEI As String, ByVal PhoneNumber As String, ByVal bTerminated As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerConnectionSelectAsync
        Return MyBase.Channel.CustomerConnectionSelectAsync(CustomerID, bActive, bClawedBack, bExpired, bAll, IMEI, PhoneNumber, bTerminated, strDealerCode)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForEmailing(ByVal request As EmailReaderService.ws.CustomerListForEmailingRequest) As EmailReaderService.ws.CustomerListForEmailingResponse Implements EmailReaderService.ws.wsMainSoap.CustomerListForEmailing
        ' This is the request-level form: the caller fills CustomerListForEmailingRequest,
        ' cCalritroAuthentication included, and gets the whole response back.
        Return MyBase.Channel.CustomerListForEmailing(request)
    End Function
    
    ''' <summary>
    ''' CustomerID and EmailTypeID are adjacent Integers, so swapping them compiles. For example,
    ''' customer 7 and email type 3 passed in the wrong order send CustomerID 3 and EmailTypeID 7.
    ''' </summary>
    Public Function CustomerListForEmailing(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerListForEmailingRequest = New EmailReaderService.ws.CustomerListForEmailingRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.EmailTypeID = EmailTypeID
        inValue.strDealerCode = strDealerCode
        ' The call goes through the interface to the request-level overload, blocks until the
        ' reply, and lets any channel exception through.
        Dim retVal As EmailReaderService.ws.CustomerListForEmailingResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForEmailing(inValue)
        ' Only CustomerListForEmailingResult reaches the caller.
        Return retVal.CustomerListForEmailingResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForEmailingAsync(ByVal request As EmailReaderService.ws.CustomerListForEmailingRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForEmailingResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListForEmailingAsync
        Return MyBase.Channel.CustomerListForEmailingAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields CustomerListForEmailingResponse; after awaiting, read
    ''' CustomerListForEmailingResult to get the DataSet.
    ''' </summary>
    Public Function CustomerListForEmailingAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForEmailingResponse)
        Dim inValue As EmailReaderService.ws.CustomerListForEmailingRequest = New EmailReaderService.ws.CustomerListForEmailingRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.EmailTypeID = EmailTypeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForEmailingAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAll(ByVal request As EmailReaderService.ws.CustomerListAllRequest) As EmailReaderService.ws.CustomerListAllResponse Implements EmailReaderService.ws.wsMainSoap.CustomerListAll
        ' This passes a filled CustomerListAllRequest to the channel and returns the whole
        ' response.
        Return MyBase.Channel.CustomerListAll(request)
    End Function
    
    ''' <summary>
    ''' Takes the same inputs as CustomerSearchSaleForID but sends a CustomerListAllRequest, so the
    ''' same three values reach a different service operation.
    ''' </summary>
    Public Function CustomerListAll(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerListAllRequest = New EmailReaderService.ws.CustomerListAllRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerListAllResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAll(inValue)
        ' Only CustomerListAllResult is handed back.
        Return retVal.CustomerListAllResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAllAsync(ByVal request As EmailReaderService.ws.CustomerListAllRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListAllAsync
        Return MyBase.Channel.CustomerListAllAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields CustomerListAllResponse rather than the DataSet; after awaiting, read
    ''' CustomerListAllResult.
    ''' </summary>
    Public Function CustomerListAllAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllResponse)
        Dim inValue As EmailReaderService.ws.CustomerListAllRequest = New EmailReaderService.ws.CustomerListAllRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAllAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAll1(ByVal request As EmailReaderService.ws.CustomerListAllWithCreditCheck) As EmailReaderService.ws.CustomerListAllWithCreditCheck1 Implements EmailReaderService.ws.wsMainSoap.CustomerListAll1
        ' This request-level form sends CustomerListAllWithCreditCheck and returns
        ' CustomerListAllWithCreditCheck1 whole.
        Return MyBase.Channel.CustomerListAll1(request)
    End Function
    
    ''' <summary>
    ''' This is the credit-check variant of CustomerListAll. Its message is
    ''' CustomerListAllWithCreditCheck, while the ForID1 variant sends
    ''' CustomerSearchSaleForIDWithCreditTerms, though both carry a bCheckCreditTerms field.
    ''' </summary>
    Public Function CustomerListAll1(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerListAllWithCreditCheck = New EmailReaderService.ws.CustomerListAllWithCreditCheck()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerListAllWithCreditCheck1 = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAll1(inValue)
        ' The DataSet is read from CustomerListAllWithCreditCheckResult, named after the message
        ' type rather than the method.
        Return retVal.CustomerListAllWithCreditCheckResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAll1Async(ByVal request As EmailReaderService.ws.CustomerListAllWithCreditCheck) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllWithCreditCheck1) Implements EmailReaderService.ws.wsMainSoap.CustomerListAll1Async
        Return MyBase.Channel.CustomerListAll1Async(request)
    End Function
    
    ''' <summary>
    ''' This is the asynchronous twin of CustomerListAll1: the task yields
    ''' CustomerListAllWithCreditCheck1, and the caller reads CustomerListAllWithCreditCheckResult.
    ''' </summary>
    Public Function CustomerListAll1Async(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllWithCreditCheck1)
        Dim inValue As EmailReaderService.ws.CustomerListAllWithCreditCheck = New EmailReaderService.ws.CustomerListAllWithCreditCheck()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAll1Async(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAllWithoutAddresses(ByVal request As EmailReaderService.ws.CustomerListAllWithoutAddressesRequest) As EmailReaderService.ws.CustomerListAllWithoutAddressesResponse Implements EmailReaderService.ws.wsMainSoap.CustomerListAllWithoutAddresses
        ' This passes a filled CustomerListAllWithoutAddressesRequest straight to the channel and
        ' returns the whole response.
        Return MyBase.Channel.CustomerListAllWithoutAddresses(request)
    End Function
    
    ''' <summary>
    ''' Takes the same three inputs as CustomerListAll but sends
    ''' CustomerListAllWithoutAddressesRequest, so the same values reach a separate operation.
    ''' </summary>
    Public Function CustomerListAllWithoutAddresses(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerListAllWithoutAddressesRequest = New EmailReaderService.ws.CustomerListAllWithoutAddressesRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerListAllWithoutAddressesResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAllWithoutAddresses(inValue)
        ' Only CustomerListAllWithoutAddressesResult is returned.
        Return retVal.CustomerListAllWithoutAddressesResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListAllWithoutAddressesAsync(ByVal request As EmailReaderService.ws.CustomerListAllWithoutAddressesRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllWithoutAddressesResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListAllWithoutAddressesAsync
        Return MyBase.Channel.CustomerListAllWithoutAddressesAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the response message; after awaiting, read
    ''' CustomerListAllWithoutAddressesResult.
    ''' </summary>
    Public Function CustomerListAllWithoutAddressesAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListAllWithoutAddressesResponse)
        Dim inValue As EmailReaderService.ws.CustomerListAllWithoutAddressesRequest = New EmailReaderService.ws.CustomerListAllWithoutAddressesRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListAllWithoutAddressesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This direct call takes the supplier first and the product second and passes both to the
    ''' channel positionally, unchanged.
    ''' </summary>
    Public Function SuppliersProductList(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SuppliersProductList
        Return MyBase.Channel.SuppliersProductList(iSupplierID, iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Being a direct call, its task yields the DataSet itself, so no Result member needs
    ''' unwrapping.
    ''' </summary>
    Public Function SuppliersProductListAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SuppliersProductListAsync
        Return MyBase.Channel.SuppliersProductListAsync(iSupplierID, iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This takes the same supplier-then-product order as SuppliersProductList and reaches a
    ''' separate operation.
    ''' </summary>
    Public Function ListActiveProductSupplier(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListActiveProductSupplier
        Return MyBase.Channel.ListActiveProductSupplier(iSupplierID, iProductID, strDealerCode)
    End Function
    
    Public Function ListActiveProductSupplierAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListActiveProductSupplierAsync
        Return MyBase.Channel.ListActiveProductSupplierAsync(iSupplierID, iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EffectiveDate is a value type, so a Nothing argument arrives as Date.MinValue; Latest is
    ''' always sent as True or False.
    ''' </summary>
    Public Function ProductSupplierCostForSynchronizing(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostForSynchronizing
        Return MyBase.Channel.ProductSupplierCostForSynchronizing(iProductSupplierID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    Public Function ProductSupplierCostForSynchronizingAsync(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostForSynchronizingAsync
        Return MyBase.Channel.ProductSupplierCostForSynchronizingAsync(iProductSupplierID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by one iProductSupplierID rather than by a supplier and product pair.
    ''' </summary>
    Public Function ProductSupplierCostListForID(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostListForID
        Return MyBase.Channel.ProductSupplierCostListForID(iProductSupplierID, strDealerCode)
    End Function
    
    Public Function ProductSupplierCostListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostListForIDAsync
        Return MyBase.Channel.ProductSupplierCostListForIDAsync(iProductSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This takes the product first and the supplier second, the reverse of SuppliersProductList
    ''' and ListActiveProductSupplier. Both are Integers, so supplier 5 and product 12 passed in the
    ''' other methods' order compile and send iProductID 5 and iSupplierID 12 here.
    ''' </summary>
    Public Function LatestSupplierProductCostList(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LatestSupplierProductCostList
        Return MyBase.Channel.LatestSupplierProductCostList(iProductID, iSupplierID, strDealerCode)
    End Function
    
    Public Function LatestSupplierProductCostListAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LatestSupplierProductCostListAsync
        Return MyBase.Channel.LatestSupplierProductCostListAsync(iProductID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This keys on a product and a country, with no supplier argument.
    ''' </summary>
    Public Function ProductSupplierCostList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostList
        Return MyBase.Channel.ProductSupplierCostList(iProductID, iCountryID, strDealerCode)
    End Function
    
    Public Function ProductSupplierCostListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostListAsync
        Return MyBase.Channel.ProductSupplierCostListAsync(iProductID, iCountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bIsFuture is an Integer, so any integer, not only 0 or 1, is forwarded. With Option Strict
    ''' Off a Boolean argument converts, and True becomes -1. The same holds for iCheckExistance.
    ''' </summary>
    Public Function ProductSupplierCostListForSetUp(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostListForSetUp
        Return MyBase.Channel.ProductSupplierCostListForSetUp(iProductID, iSupplierID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode)
    End Function
    
    Public Function ProductSupplierCostListForSetUpAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostListForSetUpAsync
        Return MyBase.Channel.ProductSupplierCostListForSetUpAsync(iProductID, iSupplierID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a DataSet, where most other save calls here return Boolean or Object, so the caller
    ''' receives data back from the save.
    ''' </summary>
    Public Function SaveProductSupplier(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveProductSupplier
        Return MyBase.Channel.SaveProductSupplier(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The task yields the DataSet returned by the save, just as the synchronous form does.
    ''' </summary>
    Public Function SaveProductSupplierAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveProductSupplierAsync
        Return MyBase.Channel.SaveProductSupplierAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Boolean is whatever the service answers; an error the channel reports as a fault raises
    ''' an exception here instead of returning False.
    ''' </summary>
    Public Function ProductSupplierCostSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostSave
        Return MyBase.Channel.ProductSupplierCostSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductSupplierCostSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostSaveAsync
        Return MyBase.Channel.ProductSupplierCostSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same arguments as ProductSupplierCostSave but calls a separate operation; the name
    ''' is spelled Syncronizing, as the interface member is.
    ''' </summary>
    Public Function ProductSupplierCostSaveBySyncronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostSaveBySyncronizing
        Return MyBase.Channel.ProductSupplierCostSaveBySyncronizing(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductSupplierCostSaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCostSaveBySyncronizingAsync
        Return MyBase.Channel.ProductSupplierCostSaveBySyncronizingAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bNewSupplier and iSupplierID are forwarded side by side, and nothing here ties them to each
    ''' other. For example, True with supplier 0 is sent exactly so.
    ''' </summary>
    Public Function ProductSupplierSave(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductSupplierSave
        Return MyBase.Channel.ProductSupplierSave(dsChanges, bNewSupplier, iSupplierID, strDealerCode)
    End Function
    
    Public Function ProductSupplierSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierSaveAsync
        Return MyBase.Channel.ProductSupplierSaveAsync(dsChanges, bNewSupplier, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This keys on one iProductSupplierID, just like ProductSupplierCostListForID, but reaches the
    ''' price protection operation.
    ''' </summary>
    Public Function ProductPriceProtectionListForID(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionListForID
        Return MyBase.Channel.ProductPriceProtectionListForID(iProductSupplierID, strDealerCode)
    End Function
    
    Public Function ProductPriceProtectionListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionListForIDAsync
        Return MyBase.Channel.ProductPriceProtectionListForIDAsync(iProductSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This takes a product and a country, the same shape as ProductSupplierCostList.
    ''' </summary>
    Public Function ProductPriceProtectionList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionList
        Return MyBase.Channel.ProductPriceProtectionList(iProductID, iCountryID, strDealerCode)
    End Function
    
    Public Function ProductPriceProtectionListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionListAsync
        Return MyBase.Channel.ProductPriceProtectionListAsync(iProductID, iCountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This save returns a DataSet rather than a Boolean, just like SaveProductSupplier.
    ''' </summary>
    Public Function ProductPriceProtectionSetupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionSetupSave
        Return MyBase.Channel.ProductPriceProtectionSetupSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductPriceProtectionSetupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionSetupSaveAsync
        Return MyBase.Channel.ProductPriceProtectionSetupSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The order is supplier, product, country, and all three are Integers, so any permutation
    ''' compiles and sends the IDs to the wrong fields.
    ''' </summary>
    Public Function ListProductPriceProtection(ByVal supplierID As Integer, ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProductPriceProtection
        Return MyBase.Channel.ListProductPriceProtection(supplierID, ProductID, CountryID, strDealerCode)
    End Function
    
    Public Function ListProductPriceProtectionAsync(ByVal supplierID As Integer, ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProductPriceProtectionAsync
        Return MyBase.Channel.ListProductPriceProtectionAsync(supplierID, ProductID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same two arguments as ProductPriceProtectionSetupSave but returns a Boolean and
    ''' reaches a different operation.
    ''' </summary>
    Public Function SaveProductPriceProtection(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaveProductPriceProtection
        Return MyBase.Channel.SaveProductPriceProtection(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveProductPriceProtectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaveProductPriceProtectionAsync
        Return MyBase.Channel.SaveProductPriceProtectionAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Carries bNewSupplier without a supplier ID, unlike ProductSupplierSave, which sends both.
    ''' </summary>
    Public Function ProductPriceProtectionSave(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionSave
        Return MyBase.Channel.ProductPriceProtectionSave(dsChanges, bNewSupplier, strDealerCode)
    End Function
    
    Public Function ProductPriceProtectionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductPriceProtectionSaveAsync
        Return MyBase.Channel.ProductPriceProtectionSaveAsync(dsChanges, bNewSupplier, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This keys on a product and a country; the DataSet comes straight from the channel.
    ''' </summary>
    Public Function ProductCountryAverageCostList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCountryAverageCostList
        Return MyBase.Channel.ProductCountryAverageCostList(iProductID, iCountryID, strDealerCode)
    End Function
    
    Public Function ProductCountryAverageCostListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCountryAverageCostListAsync
        Return MyBase.Channel.ProductCountryAverageCostListAsync(iProductID, iCountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strProductIDs is a single String forwarded unchanged; this proxy neither splits nor checks
    ''' it.
    ''' </summary>
    Public Function ProductCountryAverageCostListForMultipleProducts(ByVal strProductIDs As String, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCountryAverageCostListForMultipleProducts
        Return MyBase.Channel.ProductCountryAverageCostListForMultipleProducts(strProductIDs, iCountryID, strDealerCode)
    End Function
    
    Public Function ProductCountryAverageCostListForMultipleProductsAsync(ByVal strProductIDs As String, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCountryAverageCostListForMultipleProductsAsync
        Return MyBase.Channel.ProductCountryAverageCostListForMultipleProductsAsync(strProductIDs, iCountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Boolean comes straight from the service; failures that reach the channel come out as
    ''' exceptions, not as False.
    ''' </summary>
    Public Function ProductCountryAverageCostSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductCountryAverageCostSave
        Return MyBase.Channel.ProductCountryAverageCostSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductCountryAverageCostSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductCountryAverageCostSaveAsync
        Return MyBase.Channel.ProductCountryAverageCostSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' TypeID is a Short, the only one in this class. An Integer argument above 32767, such as
    ''' 40000, fails to compile under Option Strict On and throws OverflowException at the
    ''' conversion under Option Strict Off, before any call is made.
    ''' </summary>
    Public Function ProductPriceHistoryList(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal TypeID As Short, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal IsCombination As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceHistoryList
        Return MyBase.Channel.ProductPriceHistoryList(ProductID, SupplierID, CountryID, SiteID, TypeID, HandsetID, TariffID, IsCombination, strDealerCode)
    End Function
    
    Public Function ProductPriceHistoryListAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal TypeID As Short, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal IsCombination As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceHistoryListAsync
        Return MyBase.Channel.ProductPriceHistoryListAsync(ProductID, SupplierID, CountryID, SiteID, TypeID, HandsetID, TariffID, IsCombination, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ChannelID is an ordinary argument sent to the service and is unrelated to MyBase.Channel,
    ''' the WCF channel the call goes through. bFuture and bCheckExistance are Integers, so a
    ''' Boolean True converts to -1 under Option Strict Off.
    ''' </summary>
    Public Function HandSetTariffPriceCountryList(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceCountryList
        Return MyBase.Channel.HandSetTariffPriceCountryList(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, ChannelID, strDealerCode)
    End Function
    
    Public Function HandSetTariffPriceCountryListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceCountryListAsync
        Return MyBase.Channel.HandSetTariffPriceCountryListAsync(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes no date, only the handset, tariff and ChannelID, in contrast to
    ''' HandSetTariffPriceCountryList, which also sends dtEffectiveDate and two flags.
    ''' </summary>
    Public Function HandSetTariffPriceCheckEffectiveDateServer(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceCheckEffectiveDateServer
        Return MyBase.Channel.HandSetTariffPriceCheckEffectiveDateServer(iHandSetID, iTarrifID, ChannelID, strDealerCode)
    End Function
    
    Public Function HandSetTariffPriceCheckEffectiveDateServerAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceCheckEffectiveDateServerAsync
        Return MyBase.Channel.HandSetTariffPriceCheckEffectiveDateServerAsync(iHandSetID, iTarrifID, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Object, so the caller must cast the result. This is the only addon save here that
    ''' also sends a supplierID.
    ''' </summary>
    Public Function HandSetTariffCommissionSaveAddon(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal supplierID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionSaveAddon
        Return MyBase.Channel.HandSetTariffCommissionSaveAddon(dsChanges, countryID, supplierID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode)
    End Function
    
    Public Function HandSetTariffCommissionSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal supplierID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionSaveAddonAsync
        Return MyBase.Channel.HandSetTariffCommissionSaveAddonAsync(dsChanges, countryID, supplierID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This takes the same arguments as HandSetTariffCommissionSaveAddon without supplierID.
    ''' EffectedDate, UpdatetedEmpoyeeID and SelectOption are value types and always carry a value.
    ''' </summary>
    Public Function HandSetTariffPriceSaveAddon(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceSaveAddon
        Return MyBase.Channel.HandSetTariffPriceSaveAddon(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode)
    End Function
    
    Public Function HandSetTariffPriceSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceSaveAddonAsync
        Return MyBase.Channel.HandSetTariffPriceSaveAddonAsync(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This has the same parameter list as HandSetTariffPriceSaveAddon, sent in the same order to
    ''' the cash back operation, and also returns Object.
    ''' </summary>
    Public Function HandSetTariffCashBackSaveAddon(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCashBackSaveAddon
        Return MyBase.Channel.HandSetTariffCashBackSaveAddon(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode)
    End Function
    
    Public Function HandSetTariffCashBackSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCashBackSaveAddonAsync
        Return MyBase.Channel.HandSetTariffCashBackSaveAddonAsync(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends only the DataSet and strDealerCode, with no date, country or employee argument, unlike
    ''' the addon saves.
    ''' </summary>
    Public Function HandSetTariffPriceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceSave
        Return MyBase.Channel.HandSetTariffPriceSave(dsChanges, strDealerCode)
    End Function
    
    Public Function HandSetTariffPriceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceSaveAsync
        Return MyBase.Channel.HandSetTariffPriceSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same two arguments as HandSetTariffPriceSave and carries no date argument, unlike
    ''' HandSetTariffPriceSaveAddon, which sends EffectedDate.
    ''' </summary>
    Public Function HandSetTariffPriceSaveEffectiveFromNow(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceSaveEffectiveFromNow
        Return MyBase.Channel.HandSetTariffPriceSaveEffectiveFromNow(dsChanges, strDealerCode)
    End Function
    
    Public Function HandSetTariffPriceSaveEffectiveFromNowAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffPriceSaveEffectiveFromNowAsync
        Return MyBase.Channel.HandSetTariffPriceSaveEffectiveFromNowAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This has the same shape as HandSetTariffPriceCountryList without ChannelID. The flags are
    ''' Integers, and every value is passed positionally to the channel, unchanged.
    ''' </summary>
    Public Function HandSetTariffCashBackList(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCashBackList
        Return MyBase.Channel.HandSetTariffCashBackList(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode)
    End Function
    
End Class
