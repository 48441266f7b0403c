' Exposes the operations of the wsMainSoap contract through a ServiceModel.ClientBase proxy,
' covering reconciliation dispute searches, connection and suspended-connection lookups,
' commission payment marking and saving, and reconciliation reports. Each member either passes its
' arguments unchanged to MyBase.Channel, the typed channel ClientBase holds for the configured
' endpoint, or copies loose arguments into a request message and re-enters through CType(Me,
' wsMainSoap). That cast lands on the matching request overload here, which then reaches the
' channel. Synchronous loose-argument overloads unwrap the response and return its Result value,
' while their Async twins return the Task of the whole wrapper.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Request-message form of the disputes search, marked Advanced so editors that honour
    ''' EditorBrowsable hide it in favour of the loose-argument overload below. It does no copying
    ''' or checking of its own: the caller owns the ReconciliationDisputesSearchGeneral object, and
    ''' whatever it holds is what the channel receives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReconciliationDisputesSearchByteListAsync(ByVal request As ReconciliationDisputesSearchGeneral) As System.Threading.Tasks.Task(Of ReconciliationDisputesSearchGeneral1) Implements wsMainSoap.ReconciliationDisputesSearchByteListAsync
        ' The Task resolves to the ReconciliationDisputesSearchGeneral1 response wrapper, not to
        ' the payload, so whoever awaits it must open the wrapper themselves.
        Return MyBase.Channel.ReconciliationDisputesSearchByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' The ten values are copied one to one into a new ReconciliationDisputesSearchGeneral, so
    ''' argument order alone decides which field each value lands in. Compared with
    ''' ReconciliationDisputesSearchByteList1 this call has no dispute value bounds and no
    ''' IsUnrecognisedOnly, so those filters cannot be expressed through it. bPrePay and bResolved
    ''' are Integers despite their prefix, so whatever integer is passed goes out unchanged.
    ''' </summary>
    Public Function ReconciliationDisputesSearchByteListAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of ReconciliationDisputesSearchGeneral1)
        ' A fresh request object is built on every call and held only in this local, so concurrent
        ' calls on the same client never share a message.
        Dim inValue As ReconciliationDisputesSearchGeneral = New ReconciliationDisputesSearchGeneral()
        inValue.iServiceprovider = iServiceprovider
        ' Both period dates are value-type Date, so the range always carries values. Nothing here
        ' checks that the start precedes the end: a start later than the end is sent exactly as
        ' given.
        inValue.dtPeriodStartDate = dtPeriodStartDate
        inValue.dtPeriodEndDate = dtPeriodEndDate
        inValue.iSelectedNetworks = iSelectedNetworks
        inValue.bPrePay = bPrePay
        inValue.iReconciliationStatusID = iReconciliationStatusID
        inValue.bResolved = bResolved
        inValue.sFilter = sFilter
        inValue.sStatementRef = sStatementRef
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap calls the interface member, which is the request overload just
        ' above, and that in turn calls MyBase.Channel. The Task comes back from the channel
        ' without being awaited or unwrapped.
        Return CType(Me,wsMainSoap).ReconciliationDisputesSearchByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Synchronous request form for the byte-list search. It blocks the calling thread until the
    ''' channel returns the ReconciliationDisputesSearchByteListResponse or throws.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReconciliationDisputesSearchByteList1(ByVal request As ReconciliationDisputesSearchByteListRequest) As ReconciliationDisputesSearchByteListResponse Implements wsMainSoap.ReconciliationDisputesSearchByteList1
        Return MyBase.Channel.ReconciliationDisputesSearchByteList1(request)
    End Function
    
    ''' <summary>
    ''' Takes thirteen values, three more than the async disputes search above: two Decimal bounds
    ''' on the dispute value and the IsUnrecognisedOnly switch. Decimal and Boolean are value types,
    ''' so a bound left at zero still sends zero. For example, dDisputeValueGreaterThan = 0 with
    ''' dDisputeValueLessThan = 0 is transmitted as exactly that pair, and this method gives zero no
    ''' special meaning.
    ''' </summary>
    Public Function ReconciliationDisputesSearchByteList1(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal dDisputeValueGreaterThan As Decimal, ByVal dDisputeValueLessThan As Decimal, ByVal IsUnrecognisedOnly As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As ReconciliationDisputesSearchByteListRequest = New ReconciliationDisputesSearchByteListRequest()
        inValue.iServiceprovider = iServiceprovider
        inValue.dtPeriodStartDate = dtPeriodStartDate
        inValue.dtPeriodEndDate = dtPeriodEndDate
        inValue.iSelectedNetworks = iSelectedNetworks
        inValue.bPrePay = bPrePay
        inValue.iReconciliationStatusID = iReconciliationStatusID
        inValue.bResolved = bResolved
        inValue.sFilter = sFilter
        inValue.sStatementRef = sStatementRef
        inValue.dDisputeValueGreaterThan = dDisputeValueGreaterThan
        inValue.dDisputeValueLessThan = dDisputeValueLessThan
        inValue.IsUnrecognisedOnly = IsUnrecognisedOnly
        inValue.strDealerCode = strDealerCode
        ' Going through the interface rather than calling MyBase.Channel directly keeps a single
        ' path for the request form, so anything added to the request overload also applies to
        ' this call.
        Dim retVal As ReconciliationDisputesSearchByteListResponse = CType(Me,wsMainSoap).ReconciliationDisputesSearchByteList1(inValue)
        ' Only the Byte array is returned and the response wrapper is dropped, unlike the Async
        ' twin below, which returns the wrapper. What the bytes encode is decided by the service,
        ' not by this class.
        Return retVal.ReconciliationDisputesSearchByteListResult
    End Function
    
    ''' <summary>
    ''' Async request form of ReconciliationDisputesSearchByteList1. The channel's Task is returned
    ''' as is and resolves to the full response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReconciliationDisputesSearchByteList1Async(ByVal request As ReconciliationDisputesSearchByteListRequest) As System.Threading.Tasks.Task(Of ReconciliationDisputesSearchByteListResponse) Implements wsMainSoap.ReconciliationDisputesSearchByteList1Async
        Return MyBase.Channel.ReconciliationDisputesSearchByteList1Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same thirteen-field ReconciliationDisputesSearchByteListRequest as the
    ''' synchronous overload, field for field. A change to one overload's assignments must be
    ''' mirrored in the other, or the two will send different searches for the same arguments.
    ''' </summary>
    Public Function ReconciliationDisputesSearchByteList1Async(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal dDisputeValueGreaterThan As Decimal, ByVal dDisputeValueLessThan As Decimal, ByVal IsUnrecognisedOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of ReconciliationDisputesSearchByteListResponse)
        Dim inValue As ReconciliationDisputesSearchByteListRequest = New ReconciliationDisputesSearchByteListRequest()
        inValue.iServiceprovider = iServiceprovider
        inValue.dtPeriodStartDate = dtPeriodStartDate
        inValue.dtPeriodEndDate = dtPeriodEndDate
        inValue.iSelectedNetworks = iSelectedNetworks
        inValue.bPrePay = bPrePay
        inValue.iReconciliationStatusID = iReconciliationStatusID
        inValue.bResolved = bResolved
        inValue.sFilter = sFilter
        inValue.sStatementRef = sStatementRef
        inValue.dDisputeValueGreaterThan = dDisputeValueGreaterThan
        inValue.dDisputeValueLessThan = dDisputeValueLessThan
        inValue.IsUnrecognisedOnly = IsUnrecognisedOnly
        inValue.strDealerCode = strDealerCode
        ' Returns the Task of the response wrapper, so awaiting callers must read
        ' ReconciliationDisputesSearchByteListResult themselves to get the bytes the synchronous
        ' overload returns directly.
        Return CType(Me,wsMainSoap).ReconciliationDisputesSearchByteList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Direct-argument operations like this one have no request message type: the nine arguments
    ''' reach the channel in the same order and the DataSet comes back as the contract returns it.
    ''' Order matters because sConnectionReference, sPhoneNo, sIMEI and sNote are four adjacent
    ''' Strings, which compile in any order.
    ''' </summary>
    Public Function ConnectionSearch(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ConnectionSearch
        Return MyBase.Channel.ConnectionSearch(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ConnectionSearch with the identical argument list. Its Task resolves to the
    ''' DataSet itself rather than to a wrapper, unlike the request-message operations in this
    ''' class.
    ''' </summary>
    Public Function ConnectionSearchAsync(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ConnectionSearchAsync
        Return MyBase.Channel.ConnectionSearchAsync(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Extends ConnectionSearch with EmployeeID, SalePersonDealerManagerIDs and bShowAll.
    ''' SalePersonDealerManagerIDs is a single String, so any set of IDs must already be packed into
    ''' it by the caller, and its format is not decided here. strDealerCode now comes before
    ''' bShowAll, whereas in ConnectionSearch it is last.
    ''' </summary>
    Public Function ConnectionSearchWithEmployee(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet Implements wsMainSoap.ConnectionSearchWithEmployee
        Return MyBase.Channel.ConnectionSearchWithEmployee(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll)
    End Function
    
    ''' <summary>
    ''' Same twelve arguments in the same order as the synchronous version, passed straight through
    ''' to the channel's async operation.
    ''' </summary>
    Public Function ConnectionSearchWithEmployeeAsync(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ConnectionSearchWithEmployeeAsync
        Return MyBase.Channel.ConnectionSearchWithEmployeeAsync(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll)
    End Function
    
    ''' <summary>
    ''' Request form. The caller builds ConnectionViewSearchWithEmployeeRequest, including
    ''' cCalritroAuthentication, and receives the response wrapper rather than the DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionViewSearchWithEmployee(ByVal request As ConnectionViewSearchWithEmployeeRequest) As ConnectionViewSearchWithEmployeeResponse Implements wsMainSoap.ConnectionViewSearchWithEmployee
        ' The synchronous loose-argument overload below reaches this method through the interface
        ' cast, so this is the single point where the blocking path hands the message to the
        ' channel.
        Return MyBase.Channel.ConnectionViewSearchWithEmployee(request)
    End Function
    
    ''' <summary>
    ''' Twenty-five parameters are copied one to one into the request message, so the signature
    ''' order alone pairs each field with its value. Many share a type: several Date pairs,
    ''' Integer IDs and Strings. Swapped arguments therefore compile and are sent without any
    ''' check. The cCalritroAuthentication object travels inside the same message as the search
    ''' fields. Date is a value type and cannot be Nothing, so every date range always goes out
    ''' with a value; one left unset sends the default Date.
    ''' </summary>
    Public Function ConnectionViewSearchWithEmployee(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal SaleOrderReferance As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal EmployeeID As Integer, ByVal iConStatusID As Integer, ByVal dtRenivalDateFrom As Date, ByVal dtRenivalDateTo As Date, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet
        ' All twenty-five fields are assigned below, so none is left at the value it had when the
        ' request was constructed.
        Dim inValue As ConnectionViewSearchWithEmployeeRequest = New ConnectionViewSearchWithEmployeeRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.SaleOrderReferance = SaleOrderReferance
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.SiteID = SiteID
        inValue.AllConnection = AllConnection
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        ' The from and to names are spelled differently from each other. Each assignment targets
        ' the request property with the same spelling, so renaming only one side breaks
        ' compilation rather than mapping a value to the wrong field.
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.sDealerName = sDealerName
        inValue.sCustomerName = sCustomerName
        inValue.sPostCode = sPostCode
        inValue.EmployeeID = EmployeeID
        inValue.iConStatusID = iConStatusID
        inValue.dtRenivalDateFrom = dtRenivalDateFrom
        inValue.dtRenivalDateTo = dtRenivalDateTo
        inValue.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        inValue.DealerCode = DealerCode
        inValue.bShowAll = bShowAll
        ' Through the interface this reaches the request overload above and then MyBase.Channel,
        ' and it blocks until the ConnectionViewSearchWithEmployeeResponse arrives.
        Dim retVal As ConnectionViewSearchWithEmployeeResponse = CType(Me,wsMainSoap).ConnectionViewSearchWithEmployee(inValue)
        ' Unwraps to the DataSet, so callers of this overload never see the response message,
        ' while the Async overload returns the wrapper instead.
        Return retVal.ConnectionViewSearchWithEmployeeResult
    End Function
    
    ''' <summary>
    ''' Async request form. The channel's own Task is returned without being awaited, so no
    ''' continuation runs inside this class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionViewSearchWithEmployeeAsync(ByVal request As ConnectionViewSearchWithEmployeeRequest) As System.Threading.Tasks.Task(Of ConnectionViewSearchWithEmployeeResponse) Implements wsMainSoap.ConnectionViewSearchWithEmployeeAsync
        Return MyBase.Channel.ConnectionViewSearchWithEmployeeAsync(request)
    End Function
    
    ''' <summary>
    ''' Copies the same twenty-five arguments as the synchronous overload, in the same order. The
    ''' two assignment lists are separate code, so a field added to the request must be assigned in
    ''' both, or the async path will leave it unset while the blocking path fills it.
    ''' </summary>
    Public Function ConnectionViewSearchWithEmployeeAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal SaleOrderReferance As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal EmployeeID As Integer, ByVal iConStatusID As Integer, ByVal dtRenivalDateFrom As Date, ByVal dtRenivalDateTo As Date, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of ConnectionViewSearchWithEmployeeResponse)
        Dim inValue As ConnectionViewSearchWithEmployeeRequest = New ConnectionViewSearchWithEmployeeRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ServiceProviderID = ServiceProviderID
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.ConnectionReference = ConnectionReference
        inValue.SaleOrderReferance = SaleOrderReferance
        inValue.PhoneNumber = PhoneNumber
        inValue.IMEI = IMEI
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.SiteID = SiteID
        inValue.AllConnection = AllConnection
        inValue.sTarrifName = sTarrifName
        inValue.sNote = sNote
        inValue.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        inValue.dtDisconnectedDateTo = dtDisconnectedDateTo
        inValue.sDealerName = sDealerName
        inValue.sCustomerName = sCustomerName
        inValue.sPostCode = sPostCode
        inValue.EmployeeID = EmployeeID
        inValue.iConStatusID = iConStatusID
        inValue.dtRenivalDateFrom = dtRenivalDateFrom
        inValue.dtRenivalDateTo = dtRenivalDateTo
        inValue.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        inValue.DealerCode = DealerCode
        inValue.bShowAll = bShowAll
        ' Returns the Task of the whole response. Awaiting callers read
        ' ConnectionViewSearchWithEmployeeResult to get the DataSet the synchronous overload
        ' returns.
        Return CType(Me,wsMainSoap).ConnectionViewSearchWithEmployeeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request form of the suspended-connection byte list, hidden from editors as Advanced like the
    ''' other request forms here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SuspendedConnectionListByte(ByVal request As SuspendedConnectionListByteRequest) As SuspendedConnectionListByteResponse Implements wsMainSoap.SuspendedConnectionListByte
        Return MyBase.Channel.SuspendedConnectionListByte(request)
    End Function
    
    ''' <summary>
    ''' Copies six values into SuspendedConnectionListByteRequest. ChannelID is a search value and
    ''' unrelated to MyBase.Channel. Because ChannelID is the only non-String, swapping any of
    ''' SaleOrderRef, Customer, PhoneNo, ConnectionReferance or strDealerCode still compiles and is
    ''' sent as given.
    ''' </summary>
    Public Function SuspendedConnectionListByte(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As SuspendedConnectionListByteRequest = New SuspendedConnectionListByteRequest()
        inValue.SaleOrderRef = SaleOrderRef
        inValue.Customer = Customer
        inValue.ChannelID = ChannelID
        inValue.PhoneNo = PhoneNo
        inValue.ConnectionReferance = ConnectionReferance
        inValue.strDealerCode = strDealerCode
        ' Reaches the request overload above through the interface and blocks until the response
        ' arrives.
        Dim retVal As SuspendedConnectionListByteResponse = CType(Me,wsMainSoap).SuspendedConnectionListByte(inValue)
        ' Only SuspendedConnectionListByteResult is returned, and the wrapper is discarded.
        Return retVal.SuspendedConnectionListByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SuspendedConnectionListByteAsync(ByVal request As SuspendedConnectionListByteRequest) As System.Threading.Tasks.Task(Of SuspendedConnectionListByteResponse) Implements wsMainSoap.SuspendedConnectionListByteAsync
        Return MyBase.Channel.SuspendedConnectionListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Mirrors the synchronous overload field for field, but returns the Task of the wrapper rather
    ''' than the bytes.
    ''' </summary>
    Public Function SuspendedConnectionListByteAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of SuspendedConnectionListByteResponse)
        Dim inValue As SuspendedConnectionListByteRequest = New SuspendedConnectionListByteRequest()
        inValue.SaleOrderRef = SaleOrderRef
        inValue.Customer = Customer
        inValue.ChannelID = ChannelID
        inValue.PhoneNo = PhoneNo
        inValue.ConnectionReferance = ConnectionReferance
        inValue.strDealerCode = strDealerCode
        Return CType(Me,wsMainSoap).SuspendedConnectionListByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Has exactly the same parameter list as SuspendedConnectionList and
    ''' SuspendedConnectionListByte but calls a different operation, so a caller switching between
    ''' them changes only the method name. The DataSet is returned as the channel delivers it.
    ''' </summary>
    Public Function BackorderProductsList(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.BackorderProductsList
        Return MyBase.Channel.BackorderProductsList(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode)
    End Function
    
    Public Function BackorderProductsListAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.BackorderProductsListAsync
        Return MyBase.Channel.BackorderProductsListAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DataSet counterpart of SuspendedConnectionListByte. It passes the same six values straight
    ''' to the channel without building a request message.
    ''' </summary>
    Public Function SuspendedConnectionList(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SuspendedConnectionList
        Return MyBase.Channel.SuspendedConnectionList(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode)
    End Function
    
    Public Function SuspendedConnectionListAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SuspendedConnectionListAsync
        Return MyBase.Channel.SuspendedConnectionListAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Marking operation: a batch of connection IDs, together with the statement, payment
    ''' reference, employee and service provider, goes to the channel in one call. The array's
    ''' length and contents are not checked here, so an empty array still reaches the channel. The
    ''' result is typed Object, and under Option Strict On callers must convert it explicitly before
    ''' use.
    ''' </summary>
    Public Function ReconciliationExpectedPaid(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationExpectedPaid
        Return MyBase.Channel.ReconciliationExpectedPaid(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin returning Task(Of Object). The awaited value needs the same explicit conversion
    ''' as the synchronous result.
    ''' </summary>
    Public Function ReconciliationExpectedPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationExpectedPaidAsync
        Return MyBase.Channel.ReconciliationExpectedPaidAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same six arguments as ReconciliationExpectedPaid, in the same order, so the two calls differ
    ''' only in the operation name, and choosing the wrong one still compiles and runs.
    ''' </summary>
    Public Function ReconciliationFullyPaid(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationFullyPaid
        Return MyBase.Channel.ReconciliationFullyPaid(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    Public Function ReconciliationFullyPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationFullyPaidAsync
        Return MyBase.Channel.ReconciliationFullyPaidAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes no statement ID or payment reference, only the IDs, employee, service provider and
    ''' dealer code. The Object result needs an explicit cast under Option Strict On.
    ''' </summary>
    Public Function ReconciliationMarkUnderPaid(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationMarkUnderPaid
        Return MyBase.Channel.ReconciliationMarkUnderPaid(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    Public Function ReconciliationMarkUnderPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationMarkUnderPaidAsync
        Return MyBase.Channel.ReconciliationMarkUnderPaidAsync(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lookup for a single connection. Because an Integer cannot be Nothing, the ID is sent even
    ''' when it is zero, and what a zero ID returns is up to the service.
    ''' </summary>
    Public Function ReconciliationConnectionList(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationConnectionList
        Return MyBase.Channel.ReconciliationConnectionList(iConnectionID, strDealerCode)
    End Function
    
    Public Function ReconciliationConnectionListAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationConnectionListAsync
        Return MyBase.Channel.ReconciliationConnectionListAsync(iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dCutOfDate is a value-type Date, so a cut-off always accompanies the request, and an unset
    ''' variable sends Date's default value.
    ''' </summary>
    Public Function ReconciliationPaymentElementDetailList(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationPaymentElementDetailList
        Return MyBase.Channel.ReconciliationPaymentElementDetailList(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode)
    End Function
    
    Public Function ReconciliationPaymentElementDetailListAsync(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationPaymentElementDetailListAsync
        Return MyBase.Channel.ReconciliationPaymentElementDetailListAsync(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same four arguments as ReconciliationPaymentElementDetailList but a separate contract
    ''' operation, so the service decides what distinguishes the two result sets.
    ''' </summary>
    Public Function ReconciliationPaymentElementDetailListForDisplay(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationPaymentElementDetailListForDisplay
        Return MyBase.Channel.ReconciliationPaymentElementDetailListForDisplay(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode)
    End Function
    
    Public Function ReconciliationPaymentElementDetailListForDisplayAsync(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationPaymentElementDetailListForDisplayAsync
        Return MyBase.Channel.ReconciliationPaymentElementDetailListForDisplayAsync(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Requires both a connection ID and a sale order ID. They are adjacent Integers, so swapping
    ''' them compiles and the call goes out with the two values reversed.
    ''' </summary>
    Public Function ReconciliationConnectionDetailList(ByVal iConnectionID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationConnectionDetailList
        Return MyBase.Channel.ReconciliationConnectionDetailList(iConnectionID, iSaleOrderID, strDealerCode)
    End Function
    
    Public Function ReconciliationConnectionDetailListAsync(ByVal iConnectionID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationConnectionDetailListAsync
        Return MyBase.Channel.ReconciliationConnectionDetailListAsync(iConnectionID, iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends two whole DataSets in one call and returns a Boolean. A False result is passed back as
    ''' is, and this class raises nothing for it, so callers must test it.
    ''' </summary>
    Public Function CommissionReconciliationSave(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.CommissionReconciliationSave
        Return MyBase.Channel.CommissionReconciliationSave(dsConnectionComponentCommission, dsPayment, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin. Its Task resolves to the same Boolean, which must likewise be tested.
    ''' </summary>
    Public Function CommissionReconciliationSaveAsync(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.CommissionReconciliationSaveAsync
        Return MyBase.Channel.CommissionReconciliationSaveAsync(dsConnectionComponentCommission, dsPayment, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds dPaidAmt and bIsResolved to the ReconciliationExpectedPaid argument list. bIsResolved
    ''' is an Integer despite its prefix, so any integer is forwarded unchanged. dPaidAmt is a
    ''' Decimal, so an amount such as 12.50 keeps its two decimal places exactly on this side.
    ''' </summary>
    Public Function ReconciliationPaymentAmtAdjusted(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal dPaidAmt As Decimal, ByVal bIsResolved As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationPaymentAmtAdjusted
        Return MyBase.Channel.ReconciliationPaymentAmtAdjusted(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, dPaidAmt, bIsResolved, strDealerCode)
    End Function
    
    Public Function ReconciliationPaymentAmtAdjustedAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal dPaidAmt As Decimal, ByVal bIsResolved As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationPaymentAmtAdjustedAsync
        Return MyBase.Channel.ReconciliationPaymentAmtAdjustedAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, dPaidAmt, bIsResolved, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The service provider comes before the employee here, the reverse of
    ''' ReconciliationMarkUnderPaid. Both are Integers, so passing them in the other method's order
    ''' compiles.
    ''' </summary>
    Public Function ReconciliationResolveDisputes(ByVal iConnectionIDs() As Integer, ByVal iServiceProvider As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationResolveDisputes
        Return MyBase.Channel.ReconciliationResolveDisputes(iConnectionIDs, iServiceProvider, iCurrentEmployeeID, strDealerCode)
    End Function
    
    Public Function ReconciliationResolveDisputesAsync(ByVal iConnectionIDs() As Integer, ByVal iServiceProvider As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationResolveDisputesAsync
        Return MyBase.Channel.ReconciliationResolveDisputesAsync(iConnectionIDs, iServiceProvider, iCurrentEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Batch form keyed by commission payment IDs rather than connection IDs.
    ''' ReconciliationResolveUnrecognisedPayment below takes a single ID with otherwise the same
    ''' arguments.
    ''' </summary>
    Public Function ReconciliationResolveUnrecognisedPayments(ByVal iCommissionPaymentIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationResolveUnrecognisedPayments
        Return MyBase.Channel.ReconciliationResolveUnrecognisedPayments(iCommissionPaymentIDs, iCurrentEmployeeID, strDealerCode)
    End Function
    
    Public Function ReconciliationResolveUnrecognisedPaymentsAsync(ByVal iCommissionPaymentIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationResolveUnrecognisedPaymentsAsync
        Return MyBase.Channel.ReconciliationResolveUnrecognisedPaymentsAsync(iCommissionPaymentIDs, iCurrentEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single-payment variant. Resolving many payments this way costs one channel call each,
    ''' whereas the array overload above sends them all in one.
    ''' </summary>
    Public Function ReconciliationResolveUnrecognisedPayment(ByVal iCommissionPaymentID As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationResolveUnrecognisedPayment
        Return MyBase.Channel.ReconciliationResolveUnrecognisedPayment(iCommissionPaymentID, iCurrentEmployeeID, strDealerCode)
    End Function
    
    Public Function ReconciliationResolveUnrecognisedPaymentAsync(ByVal iCommissionPaymentID As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationResolveUnrecognisedPaymentAsync
        Return MyBase.Channel.ReconciliationResolveUnrecognisedPaymentAsync(iCommissionPaymentID, iCurrentEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as ReconciliationAwaitingPayment: IDs, employee and dealer code, with an Object
    ''' result that needs explicit conversion.
    ''' </summary>
    Public Function ReconciliationMarkEnqWithNetwork(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationMarkEnqWithNetwork
        Return MyBase.Channel.ReconciliationMarkEnqWithNetwork(iConnectionIDs, iCurrentEmployeeID, strDealerCode)
    End Function
    
    Public Function ReconciliationMarkEnqWithNetworkAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationMarkEnqWithNetworkAsync
        Return MyBase.Channel.ReconciliationMarkEnqWithNetworkAsync(iConnectionIDs, iCurrentEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Identical argument list to ReconciliationMarkEnqWithNetwork, so only the operation name
    ''' distinguishes the two calls.
    ''' </summary>
    Public Function ReconciliationAwaitingPayment(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object Implements wsMainSoap.ReconciliationAwaitingPayment
        Return MyBase.Channel.ReconciliationAwaitingPayment(iConnectionIDs, iCurrentEmployeeID, strDealerCode)
    End Function
    
    Public Function ReconciliationAwaitingPaymentAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements wsMainSoap.ReconciliationAwaitingPaymentAsync
        Return MyBase.Channel.ReconciliationAwaitingPaymentAsync(iConnectionIDs, iCurrentEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the marking calls, the connection IDs arrive as one String, sSelectedConnectionIDs,
    ''' rather than an Integer array. The caller must already have packed them, and this class does
    ''' not check the format. bWithBreakDown is forwarded unchanged.
    ''' </summary>
    Public Function ReconciliationEnquiryWithNetwork(ByVal iServiceProviderID As Integer, ByVal sSelectedConnectionIDs As String, ByVal bWithBreakDown As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationEnquiryWithNetwork
        Return MyBase.Channel.ReconciliationEnquiryWithNetwork(iServiceProviderID, sSelectedConnectionIDs, bWithBreakDown, strDealerCode)
    End Function
    
    Public Function ReconciliationEnquiryWithNetworkAsync(ByVal iServiceProviderID As Integer, ByVal sSelectedConnectionIDs As String, ByVal bWithBreakDown As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationEnquiryWithNetworkAsync
        Return MyBase.Channel.ReconciliationEnquiryWithNetworkAsync(iServiceProviderID, sSelectedConnectionIDs, bWithBreakDown, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by commission payment ID rather than by connection ID. It shares its arguments with
    ''' ReconciliationCommissionPaymentComponentList, which calls a separate operation.
    ''' </summary>
    Public Function ReconciliationCommissionPaymentList(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationCommissionPaymentList
        Return MyBase.Channel.ReconciliationCommissionPaymentList(iCommissionPaymentID, strDealerCode)
    End Function
    
    Public Function ReconciliationCommissionPaymentListAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationCommissionPaymentListAsync
        Return MyBase.Channel.ReconciliationCommissionPaymentListAsync(iCommissionPaymentID, strDealerCode)
    End Function
    
    Public Function ReconciliationCommissionPaymentComponentList(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationCommissionPaymentComponentList
        Return MyBase.Channel.ReconciliationCommissionPaymentComponentList(iCommissionPaymentID, strDealerCode)
    End Function
    
    Public Function ReconciliationCommissionPaymentComponentListAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationCommissionPaymentComponentListAsync
        Return MyBase.Channel.ReconciliationCommissionPaymentComponentListAsync(iCommissionPaymentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the caller's DataSet of changes and returns a DataSet from the service. Nothing here
    ''' merges that result back into dsChanges, so callers must use the returned value.
    ''' </summary>
    Public Function ReconciliationPaymentSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationPaymentSave
        Return MyBase.Channel.ReconciliationPaymentSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ReconciliationPaymentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationPaymentSaveAsync
        Return MyBase.Channel.ReconciliationPaymentSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Narrows the history by both the connection ID and the connection component ID, two adjacent
    ''' Integers whose order the compiler cannot check.
    ''' </summary>
    Public Function CommissionPaymentHistory(ByVal iConnectionID As Integer, ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CommissionPaymentHistory
        Return MyBase.Channel.CommissionPaymentHistory(iConnectionID, iConnectionComponentID, strDealerCode)
    End Function
    
    Public Function CommissionPaymentHistoryAsync(ByVal iConnectionID As Integer, ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CommissionPaymentHistoryAsync
        Return MyBase.Channel.CommissionPaymentHistoryAsync(iConnectionID, iConnectionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Report for one service provider and network over a date range. dtStartDate and dtEndDate are
    ''' sent as given, with no ordering check here.
    ''' </summary>
    Public Function ReconciliationDisputeReport(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationDisputeReport
        Return MyBase.Channel.ReconciliationDisputeReport(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, strDealerCode)
    End Function
    
    Public Function ReconciliationDisputeReportAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationDisputeReportAsync
        Return MyBase.Channel.ReconciliationDisputeReportAsync(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same leading arguments as ReconciliationDisputeReport, plus StatementID placed
    ''' just before strDealerCode.
    ''' </summary>
    Public Function ListCommissionDisputeReportUnrecognized(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal StatementID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ListCommissionDisputeReportUnrecognized
        Return MyBase.Channel.ListCommissionDisputeReportUnrecognized(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, StatementID, strDealerCode)
    End Function
    
    Public Function ListCommissionDisputeReportUnrecognizedAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal StatementID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ListCommissionDisputeReportUnrecognizedAsync
        Return MyBase.Channel.ListCommissionDisputeReportUnrecognizedAsync(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, StatementID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Inserts iChannelID between iNetworkID and the dates, so a call adapted from
    ''' ReconciliationDisputeReport must shift its arguments by one. With three adjacent Integers, a
    ''' misplaced value still compiles.
    ''' </summary>
    Public Function ReconciliationDescrepencyReport(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationDescrepencyReport
        Return MyBase.Channel.ReconciliationDescrepencyReport(iServiceprovider, iNetworkID, iChannelID, dtStartDate, dtEndDate, strDealerCode)
    End Function
    
    Public Function ReconciliationDescrepencyReportAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationDescrepencyReportAsync
        Return MyBase.Channel.ReconciliationDescrepencyReportAsync(iServiceprovider, iNetworkID, iChannelID, dtStartDate, dtEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Networks are passed here as a String, sSelectedNetworks, whereas the disputes searches take
    ''' iSelectedNetworks as an Integer. Option Strict On forces any conversion between the two to
    ''' be explicit. bPrePay is again an Integer.
    ''' </summary>
    Public Function ReconciliationReport(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal iPaymentStatusID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationReport
        Return MyBase.Channel.ReconciliationReport(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, iPaymentStatusID, iConnectionTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the same ten arguments in the same order. Its Task resolves to the DataSet
    ''' directly, with no response wrapper to open.
    ''' </summary>
    Public Function ReconciliationReportAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal iPaymentStatusID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationReportAsync
        Return MyBase.Channel.ReconciliationReportAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, iPaymentStatusID, iConnectionTypeID, strDealerCode)
    End Function
End Class
