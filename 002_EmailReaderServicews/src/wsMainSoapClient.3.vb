' Gives the program typed calls into the remote wsMain SOAP service: every member forwards its
' arguments through the WCF channel held by ClientBase and returns what the service sends back.
' The result is a DataSet, byte array, string or Boolean, or a Task of one of these for the Async
' forms. Operations with wrapped messages come in pairs. A request-object member implements the
' contract and goes straight to the channel, while a flat-argument overload fills a new request
' object, sends it through that interface member and reads the single result field off the
' response. The flat Async overloads stop before that last step and return the Task of the whole
' response object. No state is kept between calls apart from the channel, and nothing here catches
' errors, so transport failures and service faults reach the caller as exceptions.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Sends the ten lookup values to the service in the order the contract member declares them
    ''' and returns its DataSet unchanged. The call blocks until the reply arrives. The Implements
    ''' clause ties this method to the contract by position and type, not by parameter name, so keep
    ''' that order when editing. Several neighbouring parameters are Integers, so a swap would
    ''' compile and silently send a value to the wrong field.
    ''' </summary>
    Public Function GetNetworkIntegTransaction(ByVal NetworkTransactionID As Integer, ByVal VendorTransactionID As String, ByVal NetworkID As Integer, ByVal TransactionType As Integer, ByVal CustomerID As Integer, ByVal ConnectionID As Integer, ByVal NetworkStatus As Integer, ByVal PhoneNumber As String, ByVal SaleOrderID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetNetworkIntegTransaction
        Return MyBase.Channel.GetNetworkIntegTransaction(NetworkTransactionID, VendorTransactionID, NetworkID, TransactionType, CustomerID, ConnectionID, NetworkStatus, PhoneNumber, SaleOrderID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the lookup above. It hands back the channel's Task without awaiting
    ''' it, so the method returns as soon as the call has started, and service faults surface
    ''' through that Task rather than from this line.
    ''' </summary>
    Public Function GetNetworkIntegTransactionAsync(ByVal NetworkTransactionID As Integer, ByVal VendorTransactionID As String, ByVal NetworkID As Integer, ByVal TransactionType As Integer, ByVal CustomerID As Integer, ByVal ConnectionID As Integer, ByVal NetworkStatus As Integer, ByVal PhoneNumber As String, ByVal SaleOrderID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetNetworkIntegTransactionAsync
        Return MyBase.Channel.GetNetworkIntegTransactionAsync(NetworkTransactionID, VendorTransactionID, NetworkID, TransactionType, CustomerID, ConnectionID, NetworkStatus, PhoneNumber, SaleOrderID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards all fourteen filter values in declaration order and returns the DataSet the service
    ''' builds. Six Integer IDs sit next to each other at the front, and two Booleans and three
    ''' Strings follow, so a reordering of same-typed arguments would compile and change the search
    ''' without warning. Nothing or empty strings are sent exactly as given, and nothing on this
    ''' side validates or trims them.
    ''' </summary>
    Public Function ConnectionProductSearchByConnectionTypeAndPrepay(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionProductSearchByConnectionTypeAndPrepay
        Return MyBase.Channel.ConnectionProductSearchByConnectionTypeAndPrepay(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, bprepay)
    End Function
    
    ''' <summary>
    ''' Same fourteen values as the synchronous search, returned as a Task of the DataSet. The
    ''' caller awaits it or reads Result to get the rows.
    ''' </summary>
    Public Function ConnectionProductSearchByConnectionTypeAndPrepayAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionProductSearchByConnectionTypeAndPrepayAsync
        Return MyBase.Channel.ConnectionProductSearchByConnectionTypeAndPrepayAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, bprepay)
    End Function
    
    ''' <summary>
    ''' Contract member for the byte-array connection search. It takes the request wrapper whole,
    ''' gives it to the channel and returns the response wrapper whole. EditorBrowsable Advanced
    ''' hides it from ordinary member listings, so code normally reaches the operation through the
    ''' flat overload below, which builds the wrapper itself.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnectionsWithNetworkIntegTransactionByte(ByVal request As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte) As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte1 Implements EmailReaderService.ws.wsMainSoap.SearchConnectionsWithNetworkIntegTransactionByte
        Return MyBase.Channel.SearchConnectionsWithNetworkIntegTransactionByte(request)
    End Function
    
    ''' <summary>
    ''' Flat form of the byte-array search. It copies the eighteen arguments onto a new request
    ''' wrapper one field at a time, sends that wrapper through the contract member above and
    ''' returns only the byte array from the response. It has no Implements clause, so it sits
    ''' outside the contract as a convenience layer over the wrapper form.
    ''' </summary>
    Public Function SearchConnectionsWithNetworkIntegTransactionByte(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean) As Byte()
        ' A new wrapper is built on every call and held only in this local, so separate calls
        ' never share request state.
        Dim inValue As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte = New EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte()
        ' Each assignment below must stay matched to its parameter. A field that is left out is
        ' not an error: it goes to the service with whatever value the new wrapper starts with.
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        ' Date is a value type, so a caller cannot leave DateFrom or DateTo empty. Passing Nothing
        ' yields the Date default, midnight on 1 January of year 1, and that value is sent as a
        ' real date.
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
        ' The disconnection date range follows the same rule as DateFrom and DateTo: both ends are
        ' always sent, even when the caller passed Nothing.
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        inValue.DealerCode = DealerCode
        inValue.IsNetworkIntegTransaction = IsNetworkIntegTransaction
        ' Casting Me to the contract interface sends the call through the wrapper-taking member
        ' above, which passes the wrapper to the channel. This line blocks until the service
        ' replies or throws.
        Dim retVal As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte1 = CType(Me,EmailReaderService.ws.wsMainSoap).SearchConnectionsWithNetworkIntegTransactionByte(inValue)
        ' Only the result byte array reaches the caller. This overload never exposes the response
        ' wrapper itself.
        Return retVal.SearchConnectionsWithNetworkTrasactionIDByteResult
    End Function
    
    ''' <summary>
    ''' Task form of the wrapper member. The response wrapper arrives when the Task completes, and
    ''' the caller must read the byte-array result field from it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnectionsWithNetworkIntegTransactionByteAsync(ByVal request As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte1) Implements EmailReaderService.ws.wsMainSoap.SearchConnectionsWithNetworkIntegTransactionByteAsync
        Return MyBase.Channel.SearchConnectionsWithNetworkIntegTransactionByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same eighteen-field wrapper as the synchronous flat overload. Unlike that
    ''' overload, it returns the Task of the whole response wrapper rather than the byte array, so
    ''' after awaiting, callers read SearchConnectionsWithNetworkTrasactionIDByteResult themselves.
    ''' </summary>
    Public Function SearchConnectionsWithNetworkIntegTransactionByteAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte1)
        Dim inValue As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte = New EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionIDByte()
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
        inValue.IsNetworkIntegTransaction = IsNetworkIntegTransaction
        ' The Task from the interface member is returned without awaiting, so this method finishes
        ' once the call has started, not once the reply has come back.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchConnectionsWithNetworkIntegTransactionByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Same connection search as the byte-array pair above, but with its own request and response
    ''' wrapper types, and the response carries a DataSet instead of bytes. A wrapper built for one
    ''' pair cannot be passed to the other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnectionsWithNetworkIntegTransaction(ByVal request As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID) As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID1 Implements EmailReaderService.ws.wsMainSoap.SearchConnectionsWithNetworkIntegTransaction
        Return MyBase.Channel.SearchConnectionsWithNetworkIntegTransaction(request)
    End Function
    
    ''' <summary>
    ''' Mirrors the flat byte-array overload field for field, differing only in the wrapper types
    ''' and in returning the DataSet result. All four flat search overloads copy the same eighteen
    ''' values, so a parameter change has to be made in each of them to keep them in step.
    ''' </summary>
    Public Function SearchConnectionsWithNetworkIntegTransaction(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID = New EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID()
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
        inValue.IsNetworkIntegTransaction = IsNetworkIntegTransaction
        ' Interface dispatch picks the wrapper-taking member above, which gives the request to the
        ' channel and blocks for the reply.
        Dim retVal As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID1 = CType(Me,EmailReaderService.ws.wsMainSoap).SearchConnectionsWithNetworkIntegTransaction(inValue)
        ' The DataSet result field is unwrapped here, so callers of this overload never see the
        ' response wrapper.
        Return retVal.SearchConnectionsWithNetworkTrasactionIDResult
    End Function
    
    ''' <summary>
    ''' Task form of the DataSet search wrapper. It returns the channel's Task of the response
    ''' wrapper unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SearchConnectionsWithNetworkIntegTransactionAsync(ByVal request As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID1) Implements EmailReaderService.ws.wsMainSoap.SearchConnectionsWithNetworkIntegTransactionAsync
        Return MyBase.Channel.SearchConnectionsWithNetworkIntegTransactionAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same wrapper as the synchronous DataSet overload. It returns the Task of the
    ''' response wrapper, and after awaiting, callers take
    ''' SearchConnectionsWithNetworkTrasactionIDResult from it.
    ''' </summary>
    Public Function SearchConnectionsWithNetworkIntegTransactionAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID1)
        Dim inValue As EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID = New EmailReaderService.ws.SearchConnectionsWithNetworkTrasactionID()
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
        inValue.IsNetworkIntegTransaction = IsNetworkIntegTransaction
        ' Returned without awaiting. The search is under way when the caller receives the Task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchConnectionsWithNetworkIntegTransactionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract member for the reference-data lookup. Its request wrapper carries an Integer array
    ''' of data types together with a dealer code, and its response wrapper carries the DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReferenceData(ByVal request As EmailReaderService.ws.GetReferenceData) As EmailReaderService.ws.GetReferenceData1 Implements EmailReaderService.ws.wsMainSoap.GetReferenceData
        Return MyBase.Channel.GetReferenceData(request)
    End Function
    
    ''' <summary>
    ''' Flat form that takes an array of data-type codes, so one round trip can ask for several
    ''' kinds of reference data at once. An empty array or Nothing is forwarded as is. How the
    ''' service treats such a request is decided on the service side, not here.
    ''' </summary>
    Public Function GetReferenceData(ByVal DataType() As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GetReferenceData = New EmailReaderService.ws.GetReferenceData()
        ' Arrays are reference types in VB, so the wrapper holds the caller's own array rather
        ' than a copy of it.
        inValue.DataType = DataType
        inValue.strDealerCode = strDealerCode
        ' Goes through the contract member above, which hands the wrapper to the channel and waits
        ' for the reply.
        Dim retVal As EmailReaderService.ws.GetReferenceData1 = CType(Me,EmailReaderService.ws.wsMainSoap).GetReferenceData(inValue)
        ' Only the DataSet result is returned to the caller.
        Return retVal.GetReferenceDataResult
    End Function
    
    ''' <summary>
    ''' Task form of the reference-data wrapper member. It returns the channel's Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReferenceDataAsync(ByVal request As EmailReaderService.ws.GetReferenceData) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetReferenceData1) Implements EmailReaderService.ws.wsMainSoap.GetReferenceDataAsync
        Return MyBase.Channel.GetReferenceDataAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous flat overload, it returns the Task of the response wrapper, so
    ''' callers read GetReferenceDataResult after awaiting. The wrapper keeps a reference to the
    ''' caller's DataType array rather than a copy.
    ''' </summary>
    Public Function GetReferenceDataAsync(ByVal DataType() As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetReferenceData1)
        Dim inValue As EmailReaderService.ws.GetReferenceData = New EmailReaderService.ws.GetReferenceData()
        inValue.DataType = DataType
        inValue.strDealerCode = strDealerCode
        ' Returned without awaiting, so the method ends as soon as the call is under way.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).GetReferenceDataAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Takes no arguments and returns the service's string as received. The parameterless channel
    ''' function is invoked without parentheses, which VB permits.
    ''' </summary>
    Public Function GetBusinessURLPart() As String Implements EmailReaderService.ws.wsMainSoap.GetBusinessURLPart
        Return MyBase.Channel.GetBusinessURLPart
    End Function
    
    ''' <summary>
    ''' Task form of the string lookup. The caller awaits it to get the string.
    ''' </summary>
    Public Function GetBusinessURLPartAsync() As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.GetBusinessURLPartAsync
        Return MyBase.Channel.GetBusinessURLPartAsync
    End Function
    
    ''' <summary>
    ''' Sends six DataSets and a dealer code in one call and returns the DataSet the service replies
    ''' with. Every DataSet is serialized into the one SOAP message, so large DataSets make large
    ''' requests. All six share a type, so swapping two arguments would compile and send data under
    ''' the wrong part of the save.
    ''' </summary>
    Public Function B2BCustomerSave(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.B2BCustomerSave
        Return MyBase.Channel.B2BCustomerSave(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the six-DataSet save with the same argument order. The save has been sent once
    ''' the Task is returned, and its outcome arrives through that Task.
    ''' </summary>
    Public Function B2BCustomerSaveAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.B2BCustomerSaveAsync
        Return MyBase.Channel.B2BCustomerSaveAsync(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract member for the handset tariff matrix. It gives the request wrapper to the channel
    ''' and returns the response wrapper, whose result field is a byte array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleHandsetTariffMatrixByteListWithGP(ByVal request As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPRequest) As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPResponse Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixByteListWithGP
        Return MyBase.Channel.SaleHandsetTariffMatrixByteListWithGP(request)
    End Function
    
    ''' <summary>
    ''' Flat form with eleven arguments. It copies them onto a new request wrapper, sends that
    ''' wrapper through the contract member above and returns only the byte array from the response.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixByteListWithGP(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPRequest = New EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPRequest()
        ' Seven Integer IDs are assigned in a row here and two Booleans follow later, so a
        ' mismatch between a parameter and a field would compile and quietly send the wrong value.
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        ' Interface dispatch reaches the wrapper-taking member, which forwards to the channel and
        ' waits.
        Dim retVal As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleHandsetTariffMatrixByteListWithGP(inValue)
        ' The response wrapper is reduced to its byte array before returning.
        Return retVal.SaleHandsetTariffMatrixByteListWithGPResult
    End Function
    
    ''' <summary>
    ''' Task form of the tariff matrix wrapper member. It returns the channel's Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleHandsetTariffMatrixByteListWithGPAsync(ByVal request As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPResponse) Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixByteListWithGPAsync
        Return MyBase.Channel.SaleHandsetTariffMatrixByteListWithGPAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same eleven-field wrapper but returns the Task of the response wrapper. After
    ''' awaiting, callers read SaleHandsetTariffMatrixByteListWithGPResult from it.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixByteListWithGPAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPResponse)
        Dim inValue As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPRequest = New EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithGPRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        ' Returned without awaiting, so the request is already in flight when the caller gets the
        ' Task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleHandsetTariffMatrixByteListWithGPAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Passes the ID and dealer code straight to the service and returns its DataSet unchanged. Any
    ''' special meaning of a particular ID value is decided by the service, since nothing here
    ''' checks it.
    ''' </summary>
    Public Function ListProofField(ByVal ProofFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProofField
        Return MyBase.Channel.ListProofField(ProofFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the proof field list with the same two arguments.
    ''' </summary>
    Public Function ListProofFieldAsync(ByVal ProofFieldID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProofFieldAsync
        Return MyBase.Channel.ListProofFieldAsync(ProofFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same pass-through shape as the proof field list, keyed by a proof field value ID instead.
    ''' </summary>
    Public Function ListProofFieldValue(ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProofFieldValue
        Return MyBase.Channel.ListProofFieldValue(ProofFieldValueID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the proof field value list.
    ''' </summary>
    Public Function ListProofFieldValueAsync(ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProofFieldValueAsync
        Return MyBase.Channel.ListProofFieldValueAsync(ProofFieldValueID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists proof field values by the ID of the proof rather than of the value, with the same
    ''' pass-through shape and DataSet result.
    ''' </summary>
    Public Function ListProofFieldValueForProof(ByVal ProofID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProofFieldValueForProof
        Return MyBase.Channel.ListProofFieldValueForProof(ProofID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the per-proof value list.
    ''' </summary>
    Public Function ListProofFieldValueForProofAsync(ByVal ProofID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProofFieldValueForProofAsync
        Return MyBase.Channel.ListProofFieldValueForProofAsync(ProofID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the product, supplier and site IDs in that order before the dealer code. All three
    ''' IDs are Integers, so argument order is the only thing keeping them apart.
    ''' </summary>
    Public Function GetSupplierSiteCode(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetSupplierSiteCode
        Return MyBase.Channel.GetSupplierSiteCode(ProductID, SupplierID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the supplier site code lookup with the same argument order.
    ''' </summary>
    Public Function GetSupplierSiteCodeAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetSupplierSiteCodeAsync
        Return MyBase.Channel.GetSupplierSiteCodeAsync(ProductID, SupplierID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract member for the file import. Its request wrapper carries a supplier ID, the file
    ''' bytes and a dealer code, and its response wrapper carries a DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportAndSaveANSFile(ByVal request As EmailReaderService.ws.ImportAndSaveANSFileRequest) As EmailReaderService.ws.ImportAndSaveANSFileResponse Implements EmailReaderService.ws.wsMainSoap.ImportAndSaveANSFile
        Return MyBase.Channel.ImportAndSaveANSFile(request)
    End Function
    
    ''' <summary>
    ''' Flat form that uploads a file's raw bytes. The whole array goes into one request, so the
    ''' entire file must be in memory before the call, and it travels inside a single SOAP message.
    ''' </summary>
    Public Function ImportAndSaveANSFile(ByVal supplierID As Integer, ByVal data() As Byte, ByVal dealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ImportAndSaveANSFileRequest = New EmailReaderService.ws.ImportAndSaveANSFileRequest()
        inValue.supplierID = supplierID
        ' An empty array or Nothing is forwarded unchanged, because this side performs no size or
        ' content check on the data.
        inValue.data = data
        inValue.dealerCode = dealerCode
        ' Blocks until the service has handled the upload and replied, or until the call throws.
        Dim retVal As EmailReaderService.ws.ImportAndSaveANSFileResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ImportAndSaveANSFile(inValue)
        ' The DataSet result returned by the import is handed back without the response wrapper.
        Return retVal.ImportAndSaveANSFileResult
    End Function
    
    ''' <summary>
    ''' Task form of the import wrapper member. It returns the channel's Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportAndSaveANSFileAsync(ByVal request As EmailReaderService.ws.ImportAndSaveANSFileRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ImportAndSaveANSFileResponse) Implements EmailReaderService.ws.wsMainSoap.ImportAndSaveANSFileAsync
        Return MyBase.Channel.ImportAndSaveANSFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same three-field wrapper as the synchronous import but returns the Task of the
    ''' response wrapper, so callers read ImportAndSaveANSFileResult after awaiting.
    ''' </summary>
    Public Function ImportAndSaveANSFileAsync(ByVal supplierID As Integer, ByVal data() As Byte, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ImportAndSaveANSFileResponse)
        Dim inValue As EmailReaderService.ws.ImportAndSaveANSFileRequest = New EmailReaderService.ws.ImportAndSaveANSFileRequest()
        inValue.supplierID = supplierID
        inValue.data = data
        inValue.dealerCode = dealerCode
        ' Returned without awaiting. The upload is under way once this method returns.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ImportAndSaveANSFileAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards a process ID, a customer ID and a dealer code and returns the service's DataSet as
    ''' received.
    ''' </summary>
    Public Function ExistingCustomer(ByVal EBusinessProcessID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExistingCustomer
        Return MyBase.Channel.ExistingCustomer(EBusinessProcessID, CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the customer lookup with the same argument order.
    ''' </summary>
    Public Function ExistingCustomerAsync(ByVal EBusinessProcessID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExistingCustomerAsync
        Return MyBase.Channel.ExistingCustomerAsync(EBusinessProcessID, CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as the customer lookup above, but the first Integer is a network ID. Since both
    ''' IDs are Integers, only their order distinguishes them.
    ''' </summary>
    Public Function ExistingCustomerToTheNetwork(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExistingCustomerToTheNetwork
        Return MyBase.Channel.ExistingCustomerToTheNetwork(NetworkID, CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the network customer lookup.
    ''' </summary>
    Public Function ExistingCustomerToTheNetworkAsync(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExistingCustomerToTheNetworkAsync
        Return MyBase.Channel.ExistingCustomerToTheNetworkAsync(NetworkID, CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Puts the dealer code first, unlike most members in this class, followed by two Integer IDs.
    ''' Callers used to the usual trailing dealer code must take care here, and so must they with
    ''' GetNetworkList.
    ''' </summary>
    Public Function GetEbusinessProcessAdditionalSettings(ByVal strDealerCode As String, ByVal EbusinessProcessID As Integer, ByVal AdditionalSettingID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetEbusinessProcessAdditionalSettings
        Return MyBase.Channel.GetEbusinessProcessAdditionalSettings(strDealerCode, EbusinessProcessID, AdditionalSettingID)
    End Function
    
    ''' <summary>
    ''' Task form of the additional settings lookup, also with the dealer code first.
    ''' </summary>
    Public Function GetEbusinessProcessAdditionalSettingsAsync(ByVal strDealerCode As String, ByVal EbusinessProcessID As Integer, ByVal AdditionalSettingID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetEbusinessProcessAdditionalSettingsAsync
        Return MyBase.Channel.GetEbusinessProcessAdditionalSettingsAsync(strDealerCode, EbusinessProcessID, AdditionalSettingID)
    End Function
    
    ''' <summary>
    ''' Dealer code first, then the network ID, returning the service's DataSet unchanged.
    ''' </summary>
    Public Function GetNetworkList(ByVal strDealerCode As String, ByVal NetworkID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetNetworkList
        Return MyBase.Channel.GetNetworkList(strDealerCode, NetworkID)
    End Function
    
    ''' <summary>
    ''' Task form of the network list.
    ''' </summary>
    Public Function GetNetworkListAsync(ByVal strDealerCode As String, ByVal NetworkID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetNetworkListAsync
        Return MyBase.Channel.GetNetworkListAsync(strDealerCode, NetworkID)
    End Function
    
    ''' <summary>
    ''' Sends only the dealer code and returns the DataSet the service gives back.
    ''' </summary>
    Public Function GetSystemSettingsOnLogin(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetSystemSettingsOnLogin
        Return MyBase.Channel.GetSystemSettingsOnLogin(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the login settings lookup.
    ''' </summary>
    Public Function GetSystemSettingsOnLoginAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetSystemSettingsOnLoginAsync
        Return MyBase.Channel.GetSystemSettingsOnLoginAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract member for the locking login. It gives the request wrapper to the channel and
    ''' returns the response wrapper. That response carries the byte-array result along with updated
    ''' employeeID, IsAccountLocked, serviceTimeOut and profileID values.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeLoginWithLocking(ByVal request As EmailReaderService.ws.EmployeeLoginWithLockingRequest) As EmailReaderService.ws.EmployeeLoginWithLockingResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeLoginWithLocking
        Return MyBase.Channel.EmployeeLoginWithLocking(request)
    End Function
    
    ''' <summary>
    ''' Flat login form with four ByRef parameters: employeeID, IsAccountLocked, serviceTimeOut and
    ''' profileID. Each is sent in the request and then overwritten from the response. For example,
    ''' a caller passing employeeID 0 and IsAccountLocked False gets back, say, 17 and True if the
    ''' service reports those values, while the byte array comes back as the return value.
    ''' </summary>
    Public Function EmployeeLoginWithLocking(ByVal username As String, ByVal password As String, ByRef employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByRef IsAccountLocked As Boolean, ByVal strDealerCode As String, ByRef serviceTimeOut As Integer, ByRef profileID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.EmployeeLoginWithLockingRequest = New EmailReaderService.ws.EmployeeLoginWithLockingRequest()
        ' Username and password are copied onto the wrapper exactly as given, with no trimming or
        ' checking on this side.
        inValue.username = username
        inValue.password = password
        ' The ByRef values are sent with whatever the caller's variables held on entry, before the
        ' response replaces them below.
        inValue.employeeID = employeeID
        inValue.ApplicationID = ApplicationID
        inValue.MACAddress = MACAddress
        inValue.PublicIP = PublicIP
        inValue.InternalIP = InternalIP
        inValue.SiteID = SiteID
        inValue.IsAccountLocked = IsAccountLocked
        inValue.strDealerCode = strDealerCode
        inValue.serviceTimeOut = serviceTimeOut
        inValue.profileID = profileID
        ' The outputs are written back only after this call returns. If it throws, the caller's
        ' ByRef variables keep the values they had on entry.
        Dim retVal As EmailReaderService.ws.EmployeeLoginWithLockingResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeLoginWithLocking(inValue)
        ' Each output comes from its own response field, so the caller ends up with the service's
        ' values rather than the ones it sent.
        employeeID = retVal.employeeID
        IsAccountLocked = retVal.IsAccountLocked
        serviceTimeOut = retVal.serviceTimeOut
        profileID = retVal.profileID
        ' The byte-array result is returned apart from the four outputs, which have already been
        ' written back to the caller.
        Return retVal.EmployeeLoginWithLockingResult
    End Function
    
    ''' <summary>
    ''' Async login is available only in wrapper form here. Callers build
    ''' EmployeeLoginWithLockingRequest themselves and, after awaiting, read employeeID,
    ''' IsAccountLocked, serviceTimeOut and profileID off the response along with the result.
    ''' </summary>
    Public Function EmployeeLoginWithLockingAsync(ByVal request As EmailReaderService.ws.EmployeeLoginWithLockingRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeLoginWithLockingResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeLoginWithLockingAsync
        Return MyBase.Channel.EmployeeLoginWithLockingAsync(request)
    End Function
    
    ''' <summary>
    ''' Contract member for the initial data load. It gives the request wrapper to the channel and
    ''' returns the response wrapper, whose result field is a byte array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InitDataByteListOptimized(ByVal request As EmailReaderService.ws.InitDataByteListOptimizedRequest) As EmailReaderService.ws.InitDataByteListOptimizedResponse Implements EmailReaderService.ws.wsMainSoap.InitDataByteListOptimized
        Return MyBase.Channel.InitDataByteListOptimized(request)
    End Function
    
    ''' <summary>
    ''' Flat form with five arguments. It fills a new wrapper, sends it through the contract member
    ''' above and returns only the byte array.
    ''' </summary>
    Public Function InitDataByteListOptimized(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal strMACAddress As String) As Byte()
        Dim inValue As EmailReaderService.ws.InitDataByteListOptimizedRequest = New EmailReaderService.ws.InitDataByteListOptimizedRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        inValue.strMACAddress = strMACAddress
        ' Blocks until the service has answered, then reads the byte-array result from the
        ' response wrapper on the next line.
        Dim retVal As EmailReaderService.ws.InitDataByteListOptimizedResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InitDataByteListOptimized(inValue)
        Return retVal.InitDataByteListOptimizedResult
    End Function
    
    ''' <summary>
    ''' Task form of the initial data wrapper member. It returns the channel's Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InitDataByteListOptimizedAsync(ByVal request As EmailReaderService.ws.InitDataByteListOptimizedRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitDataByteListOptimizedResponse) Implements EmailReaderService.ws.wsMainSoap.InitDataByteListOptimizedAsync
        Return MyBase.Channel.InitDataByteListOptimizedAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same five-field wrapper but returns the Task of the response wrapper, so callers
    ''' read InitDataByteListOptimizedResult after awaiting.
    ''' </summary>
    Public Function InitDataByteListOptimizedAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal strMACAddress As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitDataByteListOptimizedResponse)
        Dim inValue As EmailReaderService.ws.InitDataByteListOptimizedRequest = New EmailReaderService.ws.InitDataByteListOptimizedRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        inValue.strMACAddress = strMACAddress
        ' Returned without awaiting, so the load has started by the time the caller holds the
        ' Task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InitDataByteListOptimizedAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the site ID and dealer code and returns the service's DataSet as received.
    ''' </summary>
    Public Function SiteListNew(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteListNew
        Return MyBase.Channel.SiteListNew(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the site list.
    ''' </summary>
    Public Function SiteListNewAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteListNewAsync
        Return MyBase.Channel.SiteListNewAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike its neighbours, this operation returns a Boolean, which is passed back from the
    ''' channel as is.
    ''' </summary>
    Public Function GetCustomersforAccManager(ByVal AccManagerID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.GetCustomersforAccManager
        Return MyBase.Channel.GetCustomersforAccManager(AccManagerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task of Boolean form of the account manager call. The caller awaits it to read the flag.
    ''' </summary>
    Public Function GetCustomersforAccManagerAsync(ByVal AccManagerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.GetCustomersforAccManagerAsync
        Return MyBase.Channel.GetCustomersforAccManagerAsync(AccManagerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract member for the customer-for-sale lookup. Its request wrapper carries the
    ''' authentication object, a customer ID, a credit-terms flag and a dealer code.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForSaleWithAddressList(ByVal request As EmailReaderService.ws.CustomerListForSaleWithAddressListRequest) As EmailReaderService.ws.CustomerListForSaleWithAddressListResponse Implements EmailReaderService.ws.wsMainSoap.CustomerListForSaleWithAddressList
        Return MyBase.Channel.CustomerListForSaleWithAddressList(request)
    End Function
    
    ''' <summary>
    ''' Flat form that copies the four arguments onto a new wrapper and returns only the DataSet
    ''' from the response.
    ''' </summary>
    Public Function CustomerListForSaleWithAddressList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerListForSaleWithAddressListRequest = New EmailReaderService.ws.CustomerListForSaleWithAddressListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.DealerCode = DealerCode
        ' Interface dispatch reaches the wrapper-taking member, which forwards to the channel and
        ' blocks for the reply.
        Dim retVal As EmailReaderService.ws.CustomerListForSaleWithAddressListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForSaleWithAddressList(inValue)
        ' The DataSet result is unwrapped before returning.
        Return retVal.CustomerListForSaleWithAddressListResult
    End Function
    
    ''' <summary>
    ''' Task form of the customer-for-sale wrapper member. It returns the channel's Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerListForSaleWithAddressListAsync(ByVal request As EmailReaderService.ws.CustomerListForSaleWithAddressListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForSaleWithAddressListResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListForSaleWithAddressListAsync
        Return MyBase.Channel.CustomerListForSaleWithAddressListAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same four-field wrapper but returns the Task of the response wrapper. After
    ''' awaiting, callers read CustomerListForSaleWithAddressListResult from it.
    ''' </summary>
    Public Function CustomerListForSaleWithAddressListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListForSaleWithAddressListResponse)
        Dim inValue As EmailReaderService.ws.CustomerListForSaleWithAddressListRequest = New EmailReaderService.ws.CustomerListForSaleWithAddressListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.DealerCode = DealerCode
        ' Returned without awaiting. The lookup is in flight once this method returns.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerListForSaleWithAddressListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the country, channel and customer IDs in that order, then the dealer code. All
    ''' three IDs are Integers, so only their position tells them apart.
    ''' </summary>
    Public Function GetCv2AvsCheckLookUp(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal iCusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetCv2AvsCheckLookUp
        Return MyBase.Channel.GetCv2AvsCheckLookUp(CountryID, ChannelID, iCusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the check lookup with the same argument order.
    ''' </summary>
    Public Function GetCv2AvsCheckLookUpAsync(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal iCusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetCv2AvsCheckLookUpAsync
        Return MyBase.Channel.GetCv2AvsCheckLookUpAsync(CountryID, ChannelID, iCusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' First of three stock cost calls. Each later call takes this one's arguments plus one more
    ''' key: GRNID for the location detail, then LocationID for the trackable-level detail.
    ''' </summary>
    Public Function StockActualCostSummaryWithGrn(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockActualCostSummaryWithGrn
        Return MyBase.Channel.StockActualCostSummaryWithGrn(SiteID, ProductID, ItemStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the stock cost summary.
    ''' </summary>
    Public Function StockActualCostSummaryWithGrnAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockActualCostSummaryWithGrnAsync
        Return MyBase.Channel.StockActualCostSummaryWithGrnAsync(SiteID, ProductID, ItemStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds GRNID between ProductID and ItemStatus. Since every ID here is an Integer, the position
    ''' of each argument is what the service relies on.
    ''' </summary>
    Public Function StockActualCostDetailWithLocation(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockActualCostDetailWithLocation
        Return MyBase.Channel.StockActualCostDetailWithLocation(SiteID, ProductID, GRNID, ItemStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the location detail with the same argument order.
    ''' </summary>
    Public Function StockActualCostDetailWithLocationAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockActualCostDetailWithLocationAsync
        Return MyBase.Channel.StockActualCostDetailWithLocationAsync(SiteID, ProductID, GRNID, ItemStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds LocationID after GRNID, which makes this the most specific of the three stock cost
    ''' calls. It returns the service's DataSet unchanged.
    ''' </summary>
    Public Function StockActualCostTrackableLevelDetail(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal LocationID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockActualCostTrackableLevelDetail
        Return MyBase.Channel.StockActualCostTrackableLevelDetail(SiteID, ProductID, GRNID, LocationID, ItemStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the trackable-level detail with the same six arguments.
    ''' </summary>
    Public Function StockActualCostTrackableLevelDetailAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal LocationID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockActualCostTrackableLevelDetailAsync
        Return MyBase.Channel.StockActualCostTrackableLevelDetailAsync(SiteID, ProductID, GRNID, LocationID, ItemStatus, strDealerCode)
    End Function
End Class
