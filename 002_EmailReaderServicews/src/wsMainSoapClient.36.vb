' Forwards sale-order, cash-back claim and voucher, purchase-order status and search, and address
' operations to a remote SOAP service through the WCF ClientBase Channel, with a blocking form and
' a Task-returning form for each operation. Most members pass their arguments unchanged to the
' same-named channel operation and return its reply. Where the contract takes a single request
' object, a second overload copies loose arguments into a new request, calls the request-taking
' member through the wsMainSoap interface, and unwraps the result field. Where a parameter is
' ByRef, it also copies that value back from the response. None of these members keeps fields of
' its own; each call relies only on the channel that ClientBase manages.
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
    ''' Returns the channel's task without awaiting it, so the SOAP exchange is already under way
    ''' when this returns. Nothing here catches exceptions, so any failure the channel reports
    ''' reaches the caller through that task.
    ''' </summary>
    Public Function SaleOrderHistoryListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderHistoryListAsync
        ' MyBase.Channel is the proxy that ClientBase opens on first use, and each call through it
        ' is one request and reply with the service. The two arguments go over in declared order,
        ' ID first and then dealer code.
        Return MyBase.Channel.SaleOrderHistoryListAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Blocking form of the operation: the calling thread waits for the service reply and receives
    ''' its DataSet. Any channel exception propagates unchanged, because no handler sits between the
    ''' caller and the channel.
    ''' </summary>
    Public Function OriginalSaleOrder(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.OriginalSaleOrder
        Return MyBase.Channel.OriginalSaleOrder(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same two-argument shape as the blocking form above. The DataSet arrives only when the task
    ''' completes, so callers must await it or read its Result before using the data.
    ''' </summary>
    Public Function OriginalSaleOrderAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.OriginalSaleOrderAsync
        Return MyBase.Channel.OriginalSaleOrderAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this request-object overload from default IntelliSense, so
    ''' callers tend to reach the flat overload below. This one carries the Implements clause, and
    ''' the flat form routes its call through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SalesAndConnectionSummaryLoadLookup(ByVal request As EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupRequest) As EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupResponse Implements EmailReaderService.ws.wsMainSoap.SalesAndConnectionSummaryLoadLookup
        ' The request is sent exactly as the caller built it. No field is filled in, defaulted or
        ' checked on this side.
        Return MyBase.Channel.SalesAndConnectionSummaryLoadLookup(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload outside the wsMainSoap contract (no Implements clause), so it can be
    ''' reached only through this class and not through the interface type.
    ''' </summary>
    Public Function SalesAndConnectionSummaryLoadLookup(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request object is built on each call, so concurrent calls through this method
        ' share no request state.
        Dim inValue As EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupRequest = New EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap dispatches to the interface member implemented by the request
        ' overload above, so both entry points go through one send path.
        Dim retVal As EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SalesAndConnectionSummaryLoadLookup(inValue)
        ' The response wrapper is dropped and only its result field is returned to the caller.
        Return retVal.SalesAndConnectionSummaryLoadLookupResult
    End Function
    
    ''' <summary>
    ''' Hidden from default IntelliSense like its blocking twin. It returns the task for the whole
    ''' response wrapper, not the DataSet inside it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SalesAndConnectionSummaryLoadLookupAsync(ByVal request As EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupResponse) Implements EmailReaderService.ws.wsMainSoap.SalesAndConnectionSummaryLoadLookupAsync
        Return MyBase.Channel.SalesAndConnectionSummaryLoadLookupAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking flat overload, this returns a task of the response wrapper rather than
    ''' the DataSet. After awaiting, the caller must read SalesAndConnectionSummaryLoadLookupResult
    ''' itself.
    ''' </summary>
    Public Function SalesAndConnectionSummaryLoadLookupAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupResponse)
        Dim inValue As EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupRequest = New EmailReaderService.ws.SalesAndConnectionSummaryLoadLookupRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        ' The task goes back unawaited. The request object is local to this call, so nothing
        ' outside can change it while the send is pending.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SalesAndConnectionSummaryLoadLookupAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Seven arguments reach the channel in declared order. FromDate and ToDate are both Date and
    ''' four IDs are Integer, so swapped arguments compile silently; call sites must keep this exact
    ''' order.
    ''' </summary>
    Public Function SalesAndConnectionSummary(ByVal ViewTypeID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal LoggedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SalesAndConnectionSummary
        Return MyBase.Channel.SalesAndConnectionSummary(ViewTypeID, NetworkID, EmployeeID, FromDate, ToDate, LoggedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin with the same seven parameters in the same order. The result DataSet is
    ''' available only after the task completes.
    ''' </summary>
    Public Function SalesAndConnectionSummaryAsync(ByVal ViewTypeID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal LoggedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SalesAndConnectionSummaryAsync
        Return MyBase.Channel.SalesAndConnectionSummaryAsync(ViewTypeID, NetworkID, EmployeeID, FromDate, ToDate, LoggedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eleven positional arguments, including five adjacent Integer IDs and three Dates (FromDate,
    ''' ToDate, ClaimDate). A misplaced value is not caught by the compiler and is sent to the
    ''' service as given.
    ''' </summary>
    Public Function CashBackReport(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ClaimDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackReport
        Return MyBase.Channel.CashBackReport(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ClaimDate, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same eleven arguments as the blocking report call, passed unchanged; ChannelID here is an
    ''' argument value, not the WCF Channel property.
    ''' </summary>
    Public Function CashBackReportAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ClaimDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackReportAsync
        Return MyBase.Channel.CashBackReportAsync(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ClaimDate, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Active, the Dates and PaymentStatus are value types, so they always carry a value; only the
    ''' four String criteria and strDealerCode can arrive as Nothing. How empty criteria filter
    ''' results is decided by the service, not here.
    ''' </summary>
    Public Function CashBackVoucherSearch(ByVal PhoneNumber As String, ByVal Name As String, ByVal PostCode As String, ByVal IMEI As String, ByVal Active As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PaymentStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackVoucherSearch
        Return MyBase.Channel.CashBackVoucherSearch(PhoneNumber, Name, PostCode, IMEI, Active, FromDate, ToDate, PaymentStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with identical criteria. The caller awaits the task to get the matching DataSet.
    ''' </summary>
    Public Function CashBackVoucherSearchAsync(ByVal PhoneNumber As String, ByVal Name As String, ByVal PostCode As String, ByVal IMEI As String, ByVal Active As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PaymentStatus As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackVoucherSearchAsync
        Return MyBase.Channel.CashBackVoucherSearchAsync(PhoneNumber, Name, PostCode, IMEI, Active, FromDate, ToDate, PaymentStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten arguments, including three Dates: a single CashBackDueDate plus a From/To pair. Each is
    ''' forwarded separately, so the caller chooses which one is meaningful for a given search.
    ''' </summary>
    Public Function CashBackClaimBySaleOrderVoucherSearch(ByVal SaleOrderReference As String, ByVal Name As String, ByVal PostCode As String, ByVal ChannelID As Integer, ByVal CashBackDueDate As Date, ByVal PaymentStatusID As Integer, ByVal VoucherReference As String, ByVal CashBackDueDateFrom As Date, ByVal CashBackDueDateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackClaimBySaleOrderVoucherSearch
        Return MyBase.Channel.CashBackClaimBySaleOrderVoucherSearch(SaleOrderReference, Name, PostCode, ChannelID, CashBackDueDate, PaymentStatusID, VoucherReference, CashBackDueDateFrom, CashBackDueDateTo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same ten search arguments, forwarded unchanged. The DataSet arrives when the task completes.
    ''' </summary>
    Public Function CashBackClaimBySaleOrderVoucherSearchAsync(ByVal SaleOrderReference As String, ByVal Name As String, ByVal PostCode As String, ByVal ChannelID As Integer, ByVal CashBackDueDate As Date, ByVal PaymentStatusID As Integer, ByVal VoucherReference As String, ByVal CashBackDueDateFrom As Date, ByVal CashBackDueDateTo As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackClaimBySaleOrderVoucherSearchAsync
        Return MyBase.Channel.CashBackClaimBySaleOrderVoucherSearchAsync(SaleOrderReference, Name, PostCode, ChannelID, CashBackDueDate, PaymentStatusID, VoucherReference, CashBackDueDateFrom, CashBackDueDateTo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the numeric SaleOrderID, while the ...BySaleOrderInfo calls below take a
    ''' SaleOrderRefference string. Callers must pass the ID form here.
    ''' </summary>
    Public Function CashBackVoucherRpt(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackVoucherRpt
        Return MyBase.Channel.CashBackVoucherRpt(SaleOrderID, strDealerCode)
    End Function
    
    Public Function CashBackVoucherRptAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackVoucherRptAsync
        Return MyBase.Channel.CashBackVoucherRptAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CurrentDate is supplied by the caller rather than read from the clock here, so the caller
    ''' decides which date the service evaluates the claim against.
    ''' </summary>
    Public Function CashBackClaimInfo(ByVal CashBackVoucherRefference As String, ByVal CurrentDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackClaimInfo
        Return MyBase.Channel.CashBackClaimInfo(CashBackVoucherRefference, CurrentDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; the caller-supplied CurrentDate is sent as given, even if the task is awaited
    ''' much later.
    ''' </summary>
    Public Function CashBackClaimInfoAsync(ByVal CashBackVoucherRefference As String, ByVal CurrentDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackClaimInfoAsync
        Return MyBase.Channel.CashBackClaimInfoAsync(CashBackVoucherRefference, CurrentDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by the sale-order reference string, not the integer ID used by CashBackVoucherRpt.
    ''' </summary>
    Public Function CashBackClaimBySaleOrderInfo(ByVal SaleOrderRefference As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackClaimBySaleOrderInfo
        Return MyBase.Channel.CashBackClaimBySaleOrderInfo(SaleOrderRefference, strDealerCode)
    End Function
    
    Public Function CashBackClaimBySaleOrderInfoAsync(ByVal SaleOrderRefference As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackClaimBySaleOrderInfoAsync
        Return MyBase.Channel.CashBackClaimBySaleOrderInfoAsync(SaleOrderRefference, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same voucher-reference argument as CashBackClaimInfo but with no date. The remote operation
    ''' alone determines what differs in the returned DataSet.
    ''' </summary>
    Public Function VoucherInfo(ByVal CashBackVoucherRefference As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VoucherInfo
        Return MyBase.Channel.VoucherInfo(CashBackVoucherRefference, strDealerCode)
    End Function
    
    Public Function VoucherInfoAsync(ByVal CashBackVoucherRefference As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VoucherInfoAsync
        Return MyBase.Channel.VoucherInfoAsync(CashBackVoucherRefference, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsCashBack is ByVal and is serialized into the outgoing message, so any changes the service
    ''' makes to it are not reflected in the caller's DataSet. Only the Boolean comes back.
    ''' </summary>
    Public Function CashBackClaimSave(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal bByCheque As Boolean, ByVal ChequeNo As String, ByVal bUseCashBackBank As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CashBackClaimSave
        Return MyBase.Channel.CashBackClaimSave(dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, bByCheque, ChequeNo, bUseCashBackBank, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Twelve arguments forwarded in order, several of them adjacent Integer IDs; the Boolean
    ''' outcome is available only after the task completes.
    ''' </summary>
    Public Function CashBackClaimSaveAsync(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal bByCheque As Boolean, ByVal ChequeNo As String, ByVal bUseCashBackBank As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CashBackClaimSaveAsync
        Return MyBase.Channel.CashBackClaimSaveAsync(dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, bByCheque, ChequeNo, bUseCashBackBank, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form that implements the contract member. The flat overload below builds its
    ''' request and comes through here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CashBackClaimBySaleOrderSave(ByVal request As EmailReaderService.ws.CashBackClaimBySaleOrderSaveRequest) As EmailReaderService.ws.CashBackClaimBySaleOrderSaveResponse Implements EmailReaderService.ws.wsMainSoap.CashBackClaimBySaleOrderSave
        Return MyBase.Channel.CashBackClaimBySaleOrderSave(request)
    End Function
    
    ''' <summary>
    ''' iInvoiceID is ByRef. Its incoming value is sent in the request and then overwritten with the
    ''' value in the response. For example, a caller passing 0 ends up holding whatever invoice ID
    ''' the service returned.
    ''' </summary>
    Public Function CashBackClaimBySaleOrderSave(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal dsAllocation As System.Data.DataSet, ByRef iInvoiceID As Integer, ByVal dsDisplay As System.Data.DataSet, ByVal bDirectPayment As Boolean, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.CashBackClaimBySaleOrderSaveRequest = New EmailReaderService.ws.CashBackClaimBySaleOrderSaveRequest()
        inValue.dsCashBack = dsCashBack
        inValue.TotalPayment = TotalPayment
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.WorkStationID = WorkStationID
        inValue.ShiftID = ShiftID
        inValue.CurrencyID = CurrencyID
        inValue.Comment = Comment
        inValue.dsAllocation = dsAllocation
        ' Copies the caller's current iInvoiceID into the request, so the service receives it as
        ' an input before sending back its own value.
        inValue.iInvoiceID = iInvoiceID
        inValue.dsDisplay = dsDisplay
        inValue.bDirectPayment = bDirectPayment
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface so the request travels the same path as a direct call to the
        ' request overload.
        Dim retVal As EmailReaderService.ws.CashBackClaimBySaleOrderSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CashBackClaimBySaleOrderSave(inValue)
        ' Runs only after a successful reply. If the call throws, this line is skipped and the
        ' caller's iInvoiceID keeps the value it had before the call.
        iInvoiceID = retVal.iInvoiceID
        ' The Boolean result is read from the same response that supplied iInvoiceID, so the two
        ' values always belong to one reply.
        Return retVal.CashBackClaimBySaleOrderSaveResult
    End Function
    
    ''' <summary>
    ''' This operation has only a request-object async form. Async callers fill a
    ''' CashBackClaimBySaleOrderSaveRequest themselves and read iInvoiceID and
    ''' CashBackClaimBySaleOrderSaveResult from the awaited response.
    ''' </summary>
    Public Function CashBackClaimBySaleOrderSaveAsync(ByVal request As EmailReaderService.ws.CashBackClaimBySaleOrderSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CashBackClaimBySaleOrderSaveResponse) Implements EmailReaderService.ws.wsMainSoap.CashBackClaimBySaleOrderSaveAsync
        Return MyBase.Channel.CashBackClaimBySaleOrderSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' UpdatedDate and UpdatedEmployeeID are supplied by the caller rather than computed here;
    ''' dsHistoryChanges travels with the stop flag in the same single message.
    ''' </summary>
    Public Function CashBackOnStop(ByVal iConnectionComponentID As Integer, ByVal bOnStop As Boolean, ByVal UpdatedDate As Date, ByVal UpdatedEmployeeID As Integer, ByVal dsHistoryChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CashBackOnStop
        Return MyBase.Channel.CashBackOnStop(iConnectionComponentID, bOnStop, UpdatedDate, UpdatedEmployeeID, dsHistoryChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the on-stop update. The Boolean from the service is available only after the
    ''' task completes.
    ''' </summary>
    Public Function CashBackOnStopAsync(ByVal iConnectionComponentID As Integer, ByVal bOnStop As Boolean, ByVal UpdatedDate As Date, ByVal UpdatedEmployeeID As Integer, ByVal dsHistoryChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CashBackOnStopAsync
        Return MyBase.Channel.CashBackOnStopAsync(iConnectionComponentID, bOnStop, UpdatedDate, UpdatedEmployeeID, dsHistoryChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by iConnectionComponentID, the same key CashBackOnStop takes, so a caller can list
    ''' history for the component it just updated.
    ''' </summary>
    Public Function CashBackStopHistoryList(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackStopHistoryList
        Return MyBase.Channel.CashBackStopHistoryList(iConnectionComponentID, strDealerCode)
    End Function
    
    Public Function CashBackStopHistoryListAsync(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackStopHistoryListAsync
        Return MyBase.Channel.CashBackStopHistoryListAsync(iConnectionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, so the returned lookup DataSet depends on no other criteria from
    ''' this side.
    ''' </summary>
    Public Function CashBackExportLoadLookups(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackExportLoadLookups
        Return MyBase.Channel.CashBackExportLoadLookups(strDealerCode)
    End Function
    
    Public Function CashBackExportLoadLookupsAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackExportLoadLookupsAsync
        Return MyBase.Channel.CashBackExportLoadLookupsAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' WithDetails is forwarded as given; whether the export includes detail rows depends on the
    ''' service's handling of that flag.
    ''' </summary>
    Public Function CashBackExport(ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal WithDetails As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CashBackExport
        Return MyBase.Channel.CashBackExport(StatusID, SiteID, ChannelID, DateFrom, DateTo, WithDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async export with the same seven arguments; DateFrom and DateTo are both Date and must stay
    ''' in this order.
    ''' </summary>
    Public Function CashBackExportAsync(ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal WithDetails As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CashBackExportAsync
        Return MyBase.Channel.CashBackExportAsync(StatusID, SiteID, ChannelID, DateFrom, DateTo, WithDetails, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Customer-scoped query with a date range; dtFromDate precedes dtToDate, and both are passed
    ''' through without a range check.
    ''' </summary>
    Public Function CustomerCashBackDetails(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackDetails
        Return MyBase.Channel.CustomerCashBackDetails(iCustomerID, dtFromDate, dtToDate, strDealerCode)
    End Function
    
    Public Function CustomerCashBackDetailsAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackDetailsAsync
        Return MyBase.Channel.CustomerCashBackDetailsAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Here bIsSummary comes after strDealerCode, unlike most operations in this class where the
    ''' dealer code is last. Positional calls must follow this order.
    ''' </summary>
    Public Function CustomerCashBackStatement(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String, ByVal bIsSummary As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackStatement
        Return MyBase.Channel.CustomerCashBackStatement(iCustomerID, dtFromDate, dtToDate, strDealerCode, bIsSummary)
    End Function
    
    ''' <summary>
    ''' Async statement call; the same parameter order applies, with the Boolean summary flag placed
    ''' last.
    ''' </summary>
    Public Function CustomerCashBackStatementAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String, ByVal bIsSummary As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackStatementAsync
        Return MyBase.Channel.CustomerCashBackStatementAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode, bIsSummary)
    End Function
    
    ''' <summary>
    ''' Keyed by iConnectionComponentID like the stop-history calls, not by customer ID.
    ''' </summary>
    Public Function CustomerCashBackVoucherDetailList(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackVoucherDetailList
        Return MyBase.Channel.CustomerCashBackVoucherDetailList(iConnectionComponentID, strDealerCode)
    End Function
    
    Public Function CustomerCashBackVoucherDetailListAsync(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackVoucherDetailListAsync
        Return MyBase.Channel.CustomerCashBackVoucherDetailListAsync(iConnectionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The invoice ID parameter is named iInvoieID and is forwarded unchanged; the contract binds
    ''' it by position in this call.
    ''' </summary>
    Public Function CustomerCashBackKitFundDetailList(ByVal iInvoieID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackKitFundDetailList
        Return MyBase.Channel.CustomerCashBackKitFundDetailList(iInvoieID, strDealerCode)
    End Function
    
    Public Function CustomerCashBackKitFundDetailListAsync(ByVal iInvoieID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCashBackKitFundDetailListAsync
        Return MyBase.Channel.CustomerCashBackKitFundDetailListAsync(iInvoieID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Needs only the dealer code and returns the service's status-type DataSet as delivered.
    ''' </summary>
    Public Function PurchaseOrderStatusTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusTypeList
        Return MyBase.Channel.PurchaseOrderStatusTypeList(strDealerCode)
    End Function
    
    Public Function PurchaseOrderStatusTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusTypeListAsync
        Return MyBase.Channel.PurchaseOrderStatusTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Filters statuses by CountryID only; the ForType variant below adds a status-type filter.
    ''' </summary>
    Public Function PurchaseOrderStatusByCountrySelect(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusByCountrySelect
        Return MyBase.Channel.PurchaseOrderStatusByCountrySelect(CountryID, strDealerCode)
    End Function
    
    Public Function PurchaseOrderStatusByCountrySelectAsync(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusByCountrySelectAsync
        Return MyBase.Channel.PurchaseOrderStatusByCountrySelectAsync(CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Narrows the by-country selection to a single OrderStatusTypeID, passed as Integer here even
    ''' though the purchase-order searches use Short for a field of the same name.
    ''' </summary>
    Public Function PurchaseOrderStatusByCountryForTypeSelect(ByVal CountryID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusByCountryForTypeSelect
        Return MyBase.Channel.PurchaseOrderStatusByCountryForTypeSelect(CountryID, OrderStatusTypeID, strDealerCode)
    End Function
    
    Public Function PurchaseOrderStatusByCountryForTypeSelectAsync(ByVal CountryID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusByCountryForTypeSelectAsync
        Return MyBase.Channel.PurchaseOrderStatusByCountryForTypeSelectAsync(CountryID, OrderStatusTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a DataSet rather than a Boolean. Because dsChanges is sent ByVal, any updated rows
    ''' the caller needs must be taken from the returned DataSet, not from dsChanges.
    ''' </summary>
    Public Function PurchaseOrderStatusByCountryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusByCountryUpdate
        Return MyBase.Channel.PurchaseOrderStatusByCountryUpdate(dsChanges, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async update; the resulting DataSet comes from the awaited task, and the caller's dsChanges
    ''' is left as it was.
    ''' </summary>
    Public Function PurchaseOrderStatusByCountryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderStatusByCountryUpdateAsync
        Return MyBase.Channel.PurchaseOrderStatusByCountryUpdateAsync(dsChanges, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten arguments in which strDealerCode is third rather than last, along with four Dates
    ''' forming two ranges (order date and estimated delivery). Positional callers must keep this
    ''' order.
    ''' </summary>
    Public Function PurchaseOrderSearchByWarehouseStatus(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearchByWarehouseStatus
        Return MyBase.Channel.PurchaseOrderSearchByWarehouseStatus(iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo)
    End Function
    
    ''' <summary>
    ''' Async twin of the warehouse-status search with the same ten-argument order.
    ''' </summary>
    Public Function PurchaseOrderSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearchByWarehouseStatusAsync
        Return MyBase.Channel.PurchaseOrderSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo)
    End Function
    
    ''' <summary>
    ''' Request-object form of the Byte-returning search. It implements the contract member, and the
    ''' flat overload below calls through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderSearchByWarehouseStatusByte(ByVal request As EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteRequest) As EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteResponse Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearchByWarehouseStatusByte
        Return MyBase.Channel.PurchaseOrderSearchByWarehouseStatusByte(request)
    End Function
    
    ''' <summary>
    ''' Same ten criteria as PurchaseOrderSearchByWarehouseStatus, but the result is a Byte array
    ''' rather than a DataSet. Interpreting those bytes is up to the caller.
    ''' </summary>
    Public Function PurchaseOrderSearchByWarehouseStatusByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date) As Byte()
        Dim inValue As EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteRequest = New EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.strDealerCode = strDealerCode
        inValue.sPurchaseOrderRef = sPurchaseOrderRef
        inValue.iSupplierID = iSupplierID
        inValue.dtDateFrom = dtDateFrom
        inValue.dtDateTo = dtDateTo
        inValue.iPurchaseOrderStatusID = iPurchaseOrderStatusID
        inValue.dtEstimatedDeliveryFrom = dtEstimatedDeliveryFrom
        inValue.dtEstimatedDeliveryTo = dtEstimatedDeliveryTo
        ' Routed through the interface so the request overload above performs the channel call.
        Dim retVal As EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderSearchByWarehouseStatusByte(inValue)
        ' Only the Byte array field of the response is returned; the wrapper is discarded.
        Return retVal.PurchaseOrderSearchByWarehouseStatusByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderSearchByWarehouseStatusByteAsync(ByVal request As EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteResponse) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearchByWarehouseStatusByteAsync
        Return MyBase.Channel.PurchaseOrderSearchByWarehouseStatusByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the response wrapper, not Byte(). After awaiting, the caller reads
    ''' PurchaseOrderSearchByWarehouseStatusByteResult.
    ''' </summary>
    Public Function PurchaseOrderSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteResponse)
        Dim inValue As EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteRequest = New EmailReaderService.ws.PurchaseOrderSearchByWarehouseStatusByteRequest()
        inValue.iWarehouseStatus = iWarehouseStatus
        inValue.iStockSiteID = iStockSiteID
        inValue.strDealerCode = strDealerCode
        inValue.sPurchaseOrderRef = sPurchaseOrderRef
        inValue.iSupplierID = iSupplierID
        inValue.dtDateFrom = dtDateFrom
        inValue.dtDateTo = dtDateTo
        inValue.iPurchaseOrderStatusID = iPurchaseOrderStatusID
        inValue.dtEstimatedDeliveryFrom = dtEstimatedDeliveryFrom
        inValue.dtEstimatedDeliveryTo = dtEstimatedDeliveryTo
        ' The request is built locally and the task is handed back without awaiting.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderSearchByWarehouseStatusByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form that implements the contract member for the pending-invoice byte list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DistributionInvoicePendingListByte(ByVal request As EmailReaderService.ws.DistributionInvoicePendingListByteRequest) As EmailReaderService.ws.DistributionInvoicePendingListByteResponse Implements EmailReaderService.ws.wsMainSoap.DistributionInvoicePendingListByte
        Return MyBase.Channel.DistributionInvoicePendingListByte(request)
    End Function
    
    ''' <summary>
    ''' iCustomerID is ByRef in the middle of ByVal parameters. The caller's value is sent, then
    ''' replaced with the iCustomerID from the response.
    ''' </summary>
    Public Function DistributionInvoicePendingListByte(ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sDespatchRef As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByRef iCustomerID As Integer, ByVal iDealerCategoryID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.DistributionInvoicePendingListByteRequest = New EmailReaderService.ws.DistributionInvoicePendingListByteRequest()
        inValue.strDealerCode = strDealerCode
        inValue.sSaleOrderRef = sSaleOrderRef
        inValue.sDespatchRef = sDespatchRef
        inValue.dtFromDate = dtFromDate
        inValue.dtToDate = dtToDate
        ' Sends the caller's current customer ID as input, before any reply can overwrite it.
        inValue.iCustomerID = iCustomerID
        inValue.iDealerCategoryID = iDealerCategoryID
        Dim retVal As EmailReaderService.ws.DistributionInvoicePendingListByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DistributionInvoicePendingListByte(inValue)
        ' Copied back only after a successful reply. On an exception the caller's iCustomerID is
        ' left unchanged.
        iCustomerID = retVal.iCustomerID
        ' The Byte array result comes from the same response that supplied iCustomerID.
        Return retVal.DistributionInvoicePendingListByteResult
    End Function
    
    ''' <summary>
    ''' Only the request-object async form exists for this operation, so async callers read
    ''' iCustomerID from the awaited response themselves.
    ''' </summary>
    Public Function DistributionInvoicePendingListByteAsync(ByVal request As EmailReaderService.ws.DistributionInvoicePendingListByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DistributionInvoicePendingListByteResponse) Implements EmailReaderService.ws.wsMainSoap.DistributionInvoicePendingListByteAsync
        Return MyBase.Channel.DistributionInvoicePendingListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' The request and response wrapper names (POSearchGeneral, POSearchGeneral1) differ from the
    ''' operation name, so the result field below is POSearchGeneralResult rather than
    ''' PurchaseOrderSearchResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderSearch(ByVal request As EmailReaderService.ws.POSearchGeneral) As EmailReaderService.ws.POSearchGeneral1 Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearch
        Return MyBase.Channel.PurchaseOrderSearch(request)
    End Function
    
    ''' <summary>
    ''' OrderStatusTypeID is Short here. Under Option Strict Off an Integer argument narrows
    ''' implicitly at run time; for example, passing 40000 exceeds Short's maximum of 32767 and
    ''' raises an OverflowException before any request is built.
    ''' </summary>
    Public Function PurchaseOrderSearch(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.POSearchGeneral = New EmailReaderService.ws.POSearchGeneral()
        inValue.PurchaseOrderID = PurchaseOrderID
        inValue.Reference = Reference
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderStatusTypeID = OrderStatusTypeID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.ProductName = ProductName
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the request overload, which holds the channel call.
        Dim retVal As EmailReaderService.ws.POSearchGeneral1 = CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderSearch(inValue)
        ' Only the DataSet inside the POSearchGeneral1 wrapper is handed back.
        Return retVal.POSearchGeneralResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderSearchAsync(ByVal request As EmailReaderService.ws.POSearchGeneral) As System.Threading.Tasks.Task(Of EmailReaderService.ws.POSearchGeneral1) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearchAsync
        Return MyBase.Channel.PurchaseOrderSearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of POSearchGeneral1, not a DataSet. Awaiting callers read
    ''' POSearchGeneralResult.
    ''' </summary>
    Public Function PurchaseOrderSearchAsync(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.POSearchGeneral1)
        Dim inValue As EmailReaderService.ws.POSearchGeneral = New EmailReaderService.ws.POSearchGeneral()
        inValue.PurchaseOrderID = PurchaseOrderID
        inValue.Reference = Reference
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderStatusTypeID = OrderStatusTypeID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.ProductName = ProductName
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderSearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Second purchase-order search in the contract, taking a POSearchWithPOBatchRef request. The
    ''' numeric suffix keeps it distinct from PurchaseOrderSearch.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderSearch1(ByVal request As EmailReaderService.ws.POSearchWithPOBatchRef) As EmailReaderService.ws.POSearchWithPOBatchRef1 Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearch1
        Return MyBase.Channel.PurchaseOrderSearch1(request)
    End Function
    
    ''' <summary>
    ''' Takes the same nine criteria as PurchaseOrderSearch, in the same order, plus
    ''' PurchaseOrderBatchRef and SaleOrderRef at the end. OrderStatusTypeID is again Short, with
    ''' the same narrowing risk.
    ''' </summary>
    Public Function PurchaseOrderSearch1(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal PurchaseOrderBatchRef As String, ByVal SaleOrderRef As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.POSearchWithPOBatchRef = New EmailReaderService.ws.POSearchWithPOBatchRef()
        inValue.PurchaseOrderID = PurchaseOrderID
        inValue.Reference = Reference
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderStatusTypeID = OrderStatusTypeID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.ProductName = ProductName
        inValue.strDealerCode = strDealerCode
        inValue.PurchaseOrderBatchRef = PurchaseOrderBatchRef
        inValue.SaleOrderRef = SaleOrderRef
        ' Routed through the interface member implemented by PurchaseOrderSearch1's request
        ' overload.
        Dim retVal As EmailReaderService.ws.POSearchWithPOBatchRef1 = CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderSearch1(inValue)
        ' The result is read from POSearchWithPOBatchRefResult, named after the request wrapper
        ' rather than the operation.
        Return retVal.POSearchWithPOBatchRefResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderSearch1Async(ByVal request As EmailReaderService.ws.POSearchWithPOBatchRef) As System.Threading.Tasks.Task(Of EmailReaderService.ws.POSearchWithPOBatchRef1) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSearch1Async
        Return MyBase.Channel.PurchaseOrderSearch1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the POSearchWithPOBatchRef1 wrapper; the caller unwraps
    ''' POSearchWithPOBatchRefResult after awaiting.
    ''' </summary>
    Public Function PurchaseOrderSearch1Async(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal PurchaseOrderBatchRef As String, ByVal SaleOrderRef As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.POSearchWithPOBatchRef1)
        Dim inValue As EmailReaderService.ws.POSearchWithPOBatchRef = New EmailReaderService.ws.POSearchWithPOBatchRef()
        inValue.PurchaseOrderID = PurchaseOrderID
        inValue.Reference = Reference
        inValue.SiteID = SiteID
        inValue.SupplierID = SupplierID
        inValue.OrderStatusTypeID = OrderStatusTypeID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.ProductName = ProductName
        inValue.strDealerCode = strDealerCode
        inValue.PurchaseOrderBatchRef = PurchaseOrderBatchRef
        inValue.SaleOrderRef = SaleOrderRef
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PurchaseOrderSearch1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Four arguments with a single supplier filter and a date range, forwarded in order.
    ''' </summary>
    Public Function PurchaseOrderBatchSearch(ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderBatchSearch
        Return MyBase.Channel.PurchaseOrderBatchSearch(SupplierID, FromDate, ToDate, strDealerCode)
    End Function
    
    Public Function PurchaseOrderBatchSearchAsync(ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderBatchSearchAsync
        Return MyBase.Channel.PurchaseOrderBatchSearchAsync(SupplierID, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean. employeeID is forwarded alongside the address ID, and nothing
    ''' is checked here before the delete request is sent.
    ''' </summary>
    Public Function AddressDelete(ByVal addressID As Integer, ByVal employeeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.AddressDelete
        Return MyBase.Channel.AddressDelete(addressID, employeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async delete; the Boolean outcome is known only when the task completes.
    ''' </summary>
    Public Function AddressDeleteAsync(ByVal addressID As Integer, ByVal employeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AddressDeleteAsync
        Return MyBase.Channel.AddressDeleteAsync(addressID, employeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the whole DataSet and returns the service's DataSet. Any saved rows the caller needs
    ''' come from the return value, since ds itself is sent ByVal.
    ''' </summary>
    Public Function AddressSaveWithOut(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AddressSaveWithOut
        Return MyBase.Channel.AddressSaveWithOut(ds, strDealerCode)
    End Function
    
    Public Function AddressSaveWithOutAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AddressSaveWithOutAsync
        Return MyBase.Channel.AddressSaveWithOutAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' AddressTypeID is forwarded as given; how a particular value narrows the list is decided by
    ''' the service.
    ''' </summary>
    Public Function AddressTypeList(ByVal AddressTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AddressTypeList
        Return MyBase.Channel.AddressTypeList(AddressTypeID, strDealerCode)
    End Function
    
    Public Function AddressTypeListAsync(ByVal AddressTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AddressTypeListAsync
        Return MyBase.Channel.AddressTypeListAsync(AddressTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same save shape as AddressSaveWithOut: the DataSet goes out and the service's DataSet comes
    ''' back.
    ''' </summary>
    Public Function AddressTypeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AddressTypeSave
        Return MyBase.Channel.AddressTypeSave(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async save of address types; the resulting DataSet comes from the awaited task.
    ''' </summary>
    Public Function AddressTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AddressTypeSaveAsync
        Return MyBase.Channel.AddressTypeSaveAsync(ds, strDealerCode)
    End Function
End Class
