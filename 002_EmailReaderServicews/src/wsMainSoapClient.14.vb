' Client-side proxy members for a SOAP service. Each public method here hands its arguments to the
' service channel held by the ClientBase base class and returns whatever that call returns, with
' no checks, caching or retries of its own. Most operations are forwarded argument for argument,
' in the same order, to MyBase.Channel, in both a blocking form and a Task-returning Async form. A
' smaller set travels as a single request object: a flat-argument overload fills a new request
' object, calls the request-object member through the wsMainSoap interface and, in the blocking
' form, unwraps the response's single result property. All members share this client's one
' channel, so once a call faults the channel, later calls on the same instance fail until a new
' client is created.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocking flat-argument form of an operation whose messages travel as a
    ''' SearchSelfInvoicesForPeriodWithRange request and a SearchSelfInvoicesForPeriodWithRange1
    ''' response. It returns only the byte array held in the response, exactly as received, and does
    ''' no decoding of it. CutOffDate is a non-nullable Date, so a date value is always sent even
    ''' when IgnoreDate is True. Passing Nothing for it sends Date.MinValue.
    ''' </summary>
    Public Function SearchSelfInvoicesForPeriod2(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal strGreaterThan As String, ByVal strLessThan As String) As Byte()
        ' The request object is a new local for each call, so concurrent calls on this client
        ' never share argument state through it.
        Dim inValue As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange = New EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange()
        inValue.strDealerCode = strDealerCode
        inValue.CutOffDate = CutOffDate
        inValue.IgnoreDate = IgnoreDate
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.WithoutSourceTables = WithoutSourceTables
        ' strGreaterThan and strLessThan are copied as plain strings without parsing or
        ' comparison. Any format or ordering they need is left to the service.
        inValue.strGreaterThan = strGreaterThan
        inValue.strLessThan = strLessThan
        ' Casting Me to wsMainSoap routes the call through the interface member, which this class
        ' implements with the request-object overload, so the filled request reaches
        ' MyBase.Channel unchanged. Communication, timeout and SOAP fault exceptions from the
        ' channel propagate to the caller, and the return line below is then never reached.
        Dim retVal As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange1 = CType(Me,EmailReaderService.ws.wsMainSoap).SearchSelfInvoicesForPeriod2(inValue)
        ' The response object is dropped once its result property has been read, so the caller
        ' sees only the bytes.
        Return retVal.SearchSelfInvoicesForPeriodWithRangeResult
    End Function
    
    ''' <summary>
    ''' Request-object Async form that implements the interface member. The Advanced browsable state
    ''' hides it from default IntelliSense listings. It returns the channel's Task without awaiting
    ''' it, so any failure surfaces when the caller awaits the Task or reads its Result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchSelfInvoicesForPeriod2Async(ByVal request As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange1) Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForPeriod2Async
        Return MyBase.Channel.SearchSelfInvoicesForPeriod2Async(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the flat overload above; it fills the request the same way but does not
    ''' unwrap the reply. The Task yields the whole SearchSelfInvoicesForPeriodWithRange1 object,
    ''' and the caller reads SearchSelfInvoicesForPeriodWithRangeResult from it. All arguments are
    ''' copied before the call starts, so changing the caller's variables afterwards does not alter
    ''' what is sent.
    ''' </summary>
    Public Function SearchSelfInvoicesForPeriod2Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal strGreaterThan As String, ByVal strLessThan As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange1)
        Dim inValue As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange = New EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange()
        inValue.strDealerCode = strDealerCode
        inValue.CutOffDate = CutOffDate
        inValue.IgnoreDate = IgnoreDate
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.WithoutSourceTables = WithoutSourceTables
        inValue.strGreaterThan = strGreaterThan
        inValue.strLessThan = strLessThan
        ' Same interface dispatch as the blocking form. The Task is handed back unawaited, so this
        ' method itself never blocks on the reply.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchSelfInvoicesForPeriod2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Direct pass-through that sends the dealer code and DealerID in the same order and returns
    ''' the DataSet from the reply as received. This plain form takes no dealer list or category.
    ''' The SearchSelfInvoicesForFreeTextOnly1 overloads below add DealerList and DealerCategoryID.
    ''' </summary>
    Public Function SearchSelfInvoicesForFreeTextOnly(ByVal strDealerCode As String, ByVal DealerID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForFreeTextOnly
        Return MyBase.Channel.SearchSelfInvoicesForFreeTextOnly(strDealerCode, DealerID)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the call above; the method does no work beyond starting the channel
    ''' call.
    ''' </summary>
    Public Function SearchSelfInvoicesForFreeTextOnlyAsync(ByVal strDealerCode As String, ByVal DealerID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForFreeTextOnlyAsync
        Return MyBase.Channel.SearchSelfInvoicesForFreeTextOnlyAsync(strDealerCode, DealerID)
    End Function
    
    ''' <summary>
    ''' Request-object form that implements the interface member for the dealer-list search. The
    ''' flat SearchSelfInvoicesForFreeTextOnly1 overload reaches it only through a cast to
    ''' wsMainSoap.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchSelfInvoicesForFreeTextOnly1(ByVal request As EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds) As EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds1 Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForFreeTextOnly1
        Return MyBase.Channel.SearchSelfInvoicesForFreeTextOnly1(request)
    End Function
    
    ''' <summary>
    ''' Flat form of the dealer-list search, unwrapping a DataSet from the response's result
    ''' property. Worked example: arguments with DealerID 5 and DealerCategoryID 2 produce a request
    ''' whose DealerID is 5 and DealerCategoryID is 2. DealerList is sent as the exact string given,
    ''' with no splitting, trimming or validation here.
    ''' </summary>
    Public Function SearchSelfInvoicesForFreeTextOnly1(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal DealerList As String, ByVal DealerCategoryID As Integer) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds = New EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds()
        inValue.strDealerCode = strDealerCode
        inValue.DealerID = DealerID
        inValue.DealerList = DealerList
        inValue.DealerCategoryID = DealerCategoryID
        ' Calling through the interface pins this call to the request-object member, even though
        ' both members share the name SearchSelfInvoicesForFreeTextOnly1.
        Dim retVal As EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds1 = CType(Me,EmailReaderService.ws.wsMainSoap).SearchSelfInvoicesForFreeTextOnly1(inValue)
        Return retVal.SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult
    End Function
    
    ''' <summary>
    ''' Async request-object form; the flat Async overload below reaches it through the interface,
    ''' and it returns the channel Task as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchSelfInvoicesForFreeTextOnly1Async(ByVal request As EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds1) Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForFreeTextOnly1Async
        Return MyBase.Channel.SearchSelfInvoicesForFreeTextOnly1Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat form: it fills the same four request fields as the blocking overload but returns
    ''' the Task of the whole SearchSelfInvoicesForFreeTextOnlyWithDealerIds1 response. Callers must
    ''' read SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult themselves to get the DataSet.
    ''' </summary>
    Public Function SearchSelfInvoicesForFreeTextOnly1Async(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal DealerList As String, ByVal DealerCategoryID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds1)
        Dim inValue As EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds = New EmailReaderService.ws.SearchSelfInvoicesForFreeTextOnlyWithDealerIds()
        inValue.strDealerCode = strDealerCode
        inValue.DealerID = DealerID
        inValue.DealerList = DealerList
        inValue.DealerCategoryID = DealerCategoryID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchSelfInvoicesForFreeTextOnly1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Pass-through with four positional arguments returning a DataSet. The ignore flag travels
    ''' next to CutOffDate, and because Date cannot be Nothing, a date is sent whatever ignore
    ''' holds.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetails(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetails
        Return MyBase.Channel.SelfBillCommissionStatmentDetails(strDealerCode, CutOffDate, ignore, strDealerList)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the call above, with the same four arguments in the same order.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsAsync(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsAsync
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsAsync(strDealerCode, CutOffDate, ignore, strDealerList)
    End Function
    
    ''' <summary>
    ''' Request-object form for the FromSelfBill variant. The flat
    ''' SelfBillCommissionStatmentDetails1 overload below reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SelfBillCommissionStatmentDetails1(ByVal request As EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill) As EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill1 Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetails1
        Return MyBase.Channel.SelfBillCommissionStatmentDetails1(request)
    End Function
    
    ''' <summary>
    ''' Flat form adding the CalledFromSelfBill, bInvoiceAF and bGenerateSB flags to the four
    ''' arguments of the plain operation. Unlike the plain SelfBillCommissionStatmentDetails, which
    ''' returns a DataSet, this overload returns the byte array from the response's result property.
    ''' Code switching between the two must therefore change how it handles the result.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetails1(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal bGenerateSB As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill = New EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill()
        inValue.strDealerCode = strDealerCode
        inValue.CutOffDate = CutOffDate
        inValue.ignore = ignore
        inValue.strDealerList = strDealerList
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.bInvoiceAF = bInvoiceAF
        inValue.bGenerateSB = bGenerateSB
        ' Interface dispatch to the request-object member; the reply wrapper is unwrapped on the
        ' next line.
        Dim retVal As EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill1 = CType(Me,EmailReaderService.ws.wsMainSoap).SelfBillCommissionStatmentDetails1(inValue)
        Return retVal.SelfBillCommissionStatmentDetailsFromSelfBillResult
    End Function
    
    ''' <summary>
    ''' Async request-object form, returning the channel's Task of the FromSelfBill1 response
    ''' without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SelfBillCommissionStatmentDetails1Async(ByVal request As EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill1) Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetails1Async
        Return MyBase.Channel.SelfBillCommissionStatmentDetails1Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat form with the same seven fields, returning the Task of the whole response object
    ''' rather than the bytes. Read SelfBillCommissionStatmentDetailsFromSelfBillResult after
    ''' completion.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetails1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal bGenerateSB As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill1)
        Dim inValue As EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill = New EmailReaderService.ws.SelfBillCommissionStatmentDetailsFromSelfBill()
        inValue.strDealerCode = strDealerCode
        inValue.CutOffDate = CutOffDate
        inValue.ignore = ignore
        inValue.strDealerList = strDealerList
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.bInvoiceAF = bInvoiceAF
        inValue.bGenerateSB = bGenerateSB
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SelfBillCommissionStatmentDetails1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Separate operation taking the same four parameters, in the same order, as
    ''' SelfBillCommissionStatmentDetails. Both are forwarded untouched, so the only difference on
    ''' the client side is which channel operation is called.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsAF1(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsAF1
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsAF1(strDealerCode, CutOffDate, ignore, strDealerList)
    End Function
    
    Public Function SelfBillCommissionStatmentDetailsAF1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsAF1Async
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsAF1Async(strDealerCode, CutOffDate, ignore, strDealerList)
    End Function
    
    ''' <summary>
    ''' Parameter order is dealer code, SelfBillID, DealerID, then CutOffDate. The two Integer ids
    ''' are positional and unchecked, so swapping them still compiles but sends different values.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsRePrintAF1(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsRePrintAF1
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsRePrintAF1(strDealerCode, SelfBillID, DealerID, CutOffDate)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the reprint call, keeping the same argument order.
    ''' </summary>
    Public Function SelfBillCommissionStatmentDetailsRePrintAF1Async(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillCommissionStatmentDetailsRePrintAF1Async
        Return MyBase.Channel.SelfBillCommissionStatmentDetailsRePrintAF1Async(strDealerCode, SelfBillID, DealerID, CutOffDate)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code. The reply is a DataSet rather than a single string, returned as
    ''' received.
    ''' </summary>
    Public Function DealerBusinessURL(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerBusinessURL
        Return MyBase.Channel.DealerBusinessURL(strDealerCode)
    End Function
    
    Public Function DealerBusinessURLAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerBusinessURLAsync
        Return MyBase.Channel.DealerBusinessURLAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the Boolean from the service reply. A False result comes back as a normal value,
    ''' whereas transport and SOAP failures throw instead of returning False.
    ''' </summary>
    Public Function DBUpdate(ByVal strDealerCode As String, ByVal intEmployeeID As Integer) As Boolean Implements EmailReaderService.ws.wsMainSoap.DBUpdate
        Return MyBase.Channel.DBUpdate(strDealerCode, intEmployeeID)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of DBUpdate; the Boolean becomes available only when the Task completes.
    ''' </summary>
    Public Function DBUpdateAsync(ByVal strDealerCode As String, ByVal intEmployeeID As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.DBUpdateAsync
        Return MyBase.Channel.DBUpdateAsync(strDealerCode, intEmployeeID)
    End Function
    
    ''' <summary>
    ''' Single-argument pass-through returning the service's DataSet unchanged.
    ''' </summary>
    Public Function DBVersionList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DBVersionList
        Return MyBase.Channel.DBVersionList(strDealerCode)
    End Function
    
    Public Function DBVersionListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DBVersionListAsync
        Return MyBase.Channel.DBVersionListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Here the Boolean flag comes first and the dealer code second, the reverse of most calls in
    ''' this class. Since both are positional, keep this order when calling.
    ''' </summary>
    Public Function DBUpdateLock(ByVal blLockUpdate As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.DBUpdateLock
        Return MyBase.Channel.DBUpdateLock(blLockUpdate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin with the same flag-first order.
    ''' </summary>
    Public Function DBUpdateLockAsync(ByVal blLockUpdate As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.DBUpdateLockAsync
        Return MyBase.Channel.DBUpdateLockAsync(blLockUpdate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Five positional arguments, with the dealer code fourth rather than last and RONo after it.
    ''' String arguments are sent as given, including Nothing, with no local checks.
    ''' </summary>
    Public Function DealerReturnReceiveSelect(ByVal iSaleOrderId As Integer, ByVal strGRANumber As String, ByVal DealerID As Integer, ByVal strDealerCode As String, ByVal RONo As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveSelect
        Return MyBase.Channel.DealerReturnReceiveSelect(iSaleOrderId, strGRANumber, DealerID, strDealerCode, RONo)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the receive select, with the same argument order.
    ''' </summary>
    Public Function DealerReturnReceiveSelectAsync(ByVal iSaleOrderId As Integer, ByVal strGRANumber As String, ByVal DealerID As Integer, ByVal strDealerCode As String, ByVal RONo As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveSelectAsync
        Return MyBase.Channel.DealerReturnReceiveSelectAsync(iSaleOrderId, strGRANumber, DealerID, strDealerCode, RONo)
    End Function
    
    ''' <summary>
    ''' Two Integer ids followed by the dealer code, passed in that order and not checked locally.
    ''' </summary>
    Public Function ListDealerReturnReceiveDetail(ByVal DealerReturnReceiveID As Integer, ByVal DealerReturnReceiveDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnReceiveDetail
        Return MyBase.Channel.ListDealerReturnReceiveDetail(DealerReturnReceiveID, DealerReturnReceiveDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the detail listing.
    ''' </summary>
    Public Function ListDealerReturnReceiveDetailAsync(ByVal DealerReturnReceiveID As Integer, ByVal DealerReturnReceiveDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnReceiveDetailAsync
        Return MyBase.Channel.ListDealerReturnReceiveDetailAsync(DealerReturnReceiveID, DealerReturnReceiveDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Plain form keyed on SaleOrderID that returns a DataSet. The Compressed variant below keys on
    ''' the same id but returns bytes, and DealerReturnReceiveOpenSelected1 keys on a DealerReturnID
    ''' instead.
    ''' </summary>
    Public Function DealerReturnReceiveOpenSelected(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveOpenSelected
        Return MyBase.Channel.DealerReturnReceiveOpenSelected(SaleOrderID, strDealerCode)
    End Function
    
    Public Function DealerReturnReceiveOpenSelectedAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveOpenSelectedAsync
        Return MyBase.Channel.DealerReturnReceiveOpenSelectedAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form implementing the interface member for the Compressed operation. The flat
    ''' overload below calls it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DealerReturnReceiveOpenSelectedCompressed(ByVal request As EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedRequest) As EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedResponse Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveOpenSelectedCompressed
        Return MyBase.Channel.DealerReturnReceiveOpenSelectedCompressed(request)
    End Function
    
    ''' <summary>
    ''' Flat form with six fields. The three Get flags are interleaved with InvoiceID, so argument
    ''' order matters when passing literals. The byte array from the response's result property is
    ''' returned untouched, and nothing here decompresses or parses it.
    ''' </summary>
    Public Function DealerReturnReceiveOpenSelectedCompressed(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedRequest = New EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedRequest()
        inValue.SaleOrderID = SaleOrderID
        inValue.GetCustomerInfo = GetCustomerInfo
        inValue.GetInvoiceData = GetInvoiceData
        inValue.InvoiceID = InvoiceID
        inValue.GetSaleData = GetSaleData
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch sends the filled request to the channel; the result is unwrapped on
        ' the next line.
        Dim retVal As EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnReceiveOpenSelectedCompressed(inValue)
        Return retVal.DealerReturnReceiveOpenSelectedCompressedResult
    End Function
    
    ''' <summary>
    ''' Async request-object form, returning the channel Task of the Compressed response directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DealerReturnReceiveOpenSelectedCompressedAsync(ByVal request As EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedResponse) Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveOpenSelectedCompressedAsync
        Return MyBase.Channel.DealerReturnReceiveOpenSelectedCompressedAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form filling the same six fields. It returns the Task of the whole
    ''' DealerReturnReceiveOpenSelectedCompressedResponse, from which the caller reads
    ''' DealerReturnReceiveOpenSelectedCompressedResult.
    ''' </summary>
    Public Function DealerReturnReceiveOpenSelectedCompressedAsync(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedResponse)
        Dim inValue As EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedRequest = New EmailReaderService.ws.DealerReturnReceiveOpenSelectedCompressedRequest()
        inValue.SaleOrderID = SaleOrderID
        inValue.GetCustomerInfo = GetCustomerInfo
        inValue.GetInvoiceData = GetInvoiceData
        inValue.InvoiceID = InvoiceID
        inValue.GetSaleData = GetSaleData
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnReceiveOpenSelectedCompressedAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Two positional arguments: the receive id, then the dealer code. The reply DataSet is
    ''' returned as received.
    ''' </summary>
    Public Function ListDealerReturnReceiveHeaderAndDetail(ByVal DealerReturnReceiveID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnReceiveHeaderAndDetail
        Return MyBase.Channel.ListDealerReturnReceiveHeaderAndDetail(DealerReturnReceiveID, strDealerCode)
    End Function
    
    Public Function ListDealerReturnReceiveHeaderAndDetailAsync(ByVal DealerReturnReceiveID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnReceiveHeaderAndDetailAsync
        Return MyBase.Channel.ListDealerReturnReceiveHeaderAndDetailAsync(DealerReturnReceiveID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the caller's DataSet to the service, where it is serialized into the request. The
    ''' returned DataSet is deserialized from the reply, so it is a separate object from DSChanges,
    ''' and DSChanges itself is not updated by this call.
    ''' </summary>
    Public Function DealerReturnReceiveSaveWithTransaction(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveSaveWithTransaction
        Return MyBase.Channel.DealerReturnReceiveSaveWithTransaction(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the transactional save. The same serialization applies, and the reply
    ''' DataSet arrives only when the Task completes.
    ''' </summary>
    Public Function DealerReturnReceiveSaveWithTransactionAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveSaveWithTransactionAsync
        Return MyBase.Channel.DealerReturnReceiveSaveWithTransactionAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only pass-through returning a DataSet.
    ''' </summary>
    Public Function ListDealerReturnStatus(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnStatus
        Return MyBase.Channel.ListDealerReturnStatus(strDealerCode)
    End Function
    
    Public Function ListDealerReturnStatusAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnStatusAsync
        Return MyBase.Channel.ListDealerReturnStatusAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten positional arguments, including two Integer ids, four strings and two dates, with the
    ''' dealer code last. FromDate and ToDate are non-nullable, so a date range is always sent, and
    ''' no check that FromDate precedes ToDate happens here.
    ''' </summary>
    Public Function ListDealerReturnItemSearch(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDespatchRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnItemSearch
        Return MyBase.Channel.ListDealerReturnItemSearch(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDespatchRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the item search, keeping the same ten-argument order.
    ''' </summary>
    Public Function ListDealerReturnItemSearchAsync(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDespatchRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnItemSearchAsync
        Return MyBase.Channel.ListDealerReturnItemSearchAsync(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDespatchRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Customer id first and dealer code second, forwarded in that order.
    ''' </summary>
    Public Function ListDealerSimple(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerSimple
        Return MyBase.Channel.ListDealerSimple(iCustomerID, strDealerCode)
    End Function
    
    Public Function ListDealerSimpleAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerSimpleAsync
        Return MyBase.Channel.ListDealerSimpleAsync(iCustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two Integer ids followed by the dealer code; forwarded unchanged.
    ''' </summary>
    Public Function ListDealerReturnDetail(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnDetail
        Return MyBase.Channel.ListDealerReturnDetail(iDealerReturnID, iDealerReturnDetailID, strDealerCode)
    End Function
    
    Public Function ListDealerReturnDetailAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnDetailAsync
        Return MyBase.Channel.ListDealerReturnDetailAsync(iDealerReturnID, iDealerReturnDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same two ids as ListDealerReturnDetail plus the bAuthorisedOnly flag before the dealer code.
    ''' Returns a DataSet.
    ''' </summary>
    Public Function DealerReturnDeatailSelect(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnDeatailSelect
        Return MyBase.Channel.DealerReturnDeatailSelect(iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the detail select.
    ''' </summary>
    Public Function DealerReturnDeatailSelectAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnDeatailSelectAsync
        Return MyBase.Channel.DealerReturnDeatailSelectAsync(iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form for the WithDealerInfo variant; the flat overload below reaches it
    ''' through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DealerReturnDeatailSelectWithDealerInfo(ByVal request As EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoRequest) As EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoResponse Implements EmailReaderService.ws.wsMainSoap.DealerReturnDeatailSelectWithDealerInfo
        Return MyBase.Channel.DealerReturnDeatailSelectWithDealerInfo(request)
    End Function
    
    ''' <summary>
    ''' Flat form adding iDealerID to the arguments of DealerReturnDeatailSelect. Unlike that plain
    ''' operation, which returns a DataSet, this one returns the byte array from the response's
    ''' result property.
    ''' </summary>
    Public Function DealerReturnDeatailSelectWithDealerInfo(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal iDealerID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoRequest = New EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoRequest()
        inValue.iDealerReturnID = iDealerReturnID
        inValue.iDealerReturnDetailID = iDealerReturnDetailID
        inValue.bAuthorisedOnly = bAuthorisedOnly
        inValue.iDealerID = iDealerID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch to the request-object member; the wrapper is unwrapped next.
        Dim retVal As EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnDeatailSelectWithDealerInfo(inValue)
        Return retVal.DealerReturnDeatailSelectWithDealerInfoResult
    End Function
    
    ''' <summary>
    ''' Async request-object form returning the channel Task unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DealerReturnDeatailSelectWithDealerInfoAsync(ByVal request As EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoResponse) Implements EmailReaderService.ws.wsMainSoap.DealerReturnDeatailSelectWithDealerInfoAsync
        Return MyBase.Channel.DealerReturnDeatailSelectWithDealerInfoAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form returning the Task of the whole
    ''' DealerReturnDeatailSelectWithDealerInfoResponse. Callers read
    ''' DealerReturnDeatailSelectWithDealerInfoResult from it themselves.
    ''' </summary>
    Public Function DealerReturnDeatailSelectWithDealerInfoAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal iDealerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoResponse)
        Dim inValue As EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoRequest = New EmailReaderService.ws.DealerReturnDeatailSelectWithDealerInfoRequest()
        inValue.iDealerReturnID = iDealerReturnID
        inValue.iDealerReturnDetailID = iDealerReturnDetailID
        inValue.bAuthorisedOnly = bAuthorisedOnly
        inValue.iDealerID = iDealerID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnDeatailSelectWithDealerInfoAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for the ForNewDealerReturn variant, implementing the interface member
    ''' named DealerReturnReceiveOpenSelected1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DealerReturnReceiveOpenSelected1(ByVal request As EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn) As EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn1 Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveOpenSelected1
        Return MyBase.Channel.DealerReturnReceiveOpenSelected1(request)
    End Function
    
    ''' <summary>
    ''' Flat form keyed on DealerReturnID, with two data-selection flags, returning the DataSet from
    ''' the response's result property. It shares its base name with
    ''' DealerReturnReceiveOpenSelected, but that method takes a SaleOrderID, so the two ids are not
    ''' interchangeable.
    ''' </summary>
    Public Function DealerReturnReceiveOpenSelected1(ByVal DealerReturnID As Integer, ByVal bGetCustomerData As Boolean, ByVal bGetSaleData As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn = New EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn()
        inValue.DealerReturnID = DealerReturnID
        inValue.bGetCustomerData = bGetCustomerData
        inValue.bGetSaleData = bGetSaleData
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch keeps the call on the request-object member, which has the same name
        ' as this overload.
        Dim retVal As EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn1 = CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnReceiveOpenSelected1(inValue)
        Return retVal.DealerReturnReceiveOpenSelectedForNewDealerReturnResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DealerReturnReceiveOpenSelected1Async(ByVal request As EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn1) Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveOpenSelected1Async
        Return MyBase.Channel.DealerReturnReceiveOpenSelected1Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat form returning the Task of the whole ForNewDealerReturn1 response rather than the
    ''' DataSet.
    ''' </summary>
    Public Function DealerReturnReceiveOpenSelected1Async(ByVal DealerReturnID As Integer, ByVal bGetCustomerData As Boolean, ByVal bGetSaleData As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn1)
        Dim inValue As EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn = New EmailReaderService.ws.DealerReturnReceiveOpenSelectedForNewDealerReturn()
        inValue.DealerReturnID = DealerReturnID
        inValue.bGetCustomerData = bGetCustomerData
        inValue.bGetSaleData = bGetSaleData
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnReceiveOpenSelected1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Return id followed by the dealer code; forwarded unchanged, returning a DataSet.
    ''' </summary>
    Public Function ListDealerReturn(ByVal iDealerReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturn
        Return MyBase.Channel.ListDealerReturn(iDealerReturnID, strDealerCode)
    End Function
    
    Public Function ListDealerReturnAsync(ByVal iDealerReturnID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnAsync
        Return MyBase.Channel.ListDealerReturnAsync(iDealerReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only pass-through returning a DataSet.
    ''' </summary>
    Public Function ListDealerReturnDetailStatus(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnDetailStatus
        Return MyBase.Channel.ListDealerReturnDetailStatus(strDealerCode)
    End Function
    
    Public Function ListDealerReturnDetailStatusAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnDetailStatusAsync
        Return MyBase.Channel.ListDealerReturnDetailStatusAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reference string first and dealer code second, both sent as given.
    ''' </summary>
    Public Function DealerReturnSavedDataList(ByVal Reference As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnSavedDataList
        Return MyBase.Channel.DealerReturnSavedDataList(Reference, strDealerCode)
    End Function
    
    Public Function DealerReturnSavedDataListAsync(ByVal Reference As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnSavedDataListAsync
        Return MyBase.Channel.DealerReturnSavedDataListAsync(Reference, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only pass-through; the DataSet comes back as received.
    ''' </summary>
    Public Function ListCouriers(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCouriers
        Return MyBase.Channel.ListCouriers(strDealerCode)
    End Function
    
    Public Function ListCouriersAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCouriersAsync
        Return MyBase.Channel.ListCouriersAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Six positional arguments mixing strings, Integer ids and the IsTrackable flag, with the
    ''' dealer code last. None is validated here, so mismatched identifiers go to the service as
    ''' they are.
    ''' </summary>
    Public Function SelectSoldTrackableItem(ByVal strTrackableNo As String, ByVal strProductCode As String, ByVal iProductID As Integer, ByVal SaleOrderDetailID As Integer, ByVal IsTrackable As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelectSoldTrackableItem
        Return MyBase.Channel.SelectSoldTrackableItem(strTrackableNo, strProductCode, iProductID, SaleOrderDetailID, IsTrackable, strDealerCode)
    End Function
    
    Public Function SelectSoldTrackableItemAsync(ByVal strTrackableNo As String, ByVal strProductCode As String, ByVal iProductID As Integer, ByVal SaleOrderDetailID As Integer, ByVal IsTrackable As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelectSoldTrackableItemAsync
        Return MyBase.Channel.SelectSoldTrackableItemAsync(strTrackableNo, strProductCode, iProductID, SaleOrderDetailID, IsTrackable, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Flag-first order like DBUpdateLock, returning the service's Boolean. False is an ordinary
    ''' reply; failures throw instead.
    ''' </summary>
    Public Function DealerDBSchemaUpdateAvailabilityUpdate(ByVal blDBSchemaUpdateAvailable As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.DealerDBSchemaUpdateAvailabilityUpdate
        Return MyBase.Channel.DealerDBSchemaUpdateAvailabilityUpdate(blDBSchemaUpdateAvailable, strDealerCode)
    End Function
    
    Public Function DealerDBSchemaUpdateAvailabilityUpdateAsync(ByVal blDBSchemaUpdateAvailable As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.DealerDBSchemaUpdateAvailabilityUpdateAsync
        Return MyBase.Channel.DealerDBSchemaUpdateAvailabilityUpdateAsync(blDBSchemaUpdateAvailable, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer code first and iDealerID second, the reverse of ListDealerSimple's id-then-code
    ''' order.
    ''' </summary>
    Public Function DealerNetworkList(ByVal strDealerCode As String, ByVal iDealerID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerNetworkList
        Return MyBase.Channel.DealerNetworkList(strDealerCode, iDealerID)
    End Function
    
    Public Function DealerNetworkListAsync(ByVal strDealerCode As String, ByVal iDealerID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerNetworkListAsync
        Return MyBase.Channel.DealerNetworkListAsync(strDealerCode, iDealerID)
    End Function
    
    ''' <summary>
    ''' Sends DSChanges by serialization and returns a DataSet deserialized from the reply, a
    ''' separate object from the one passed in.
    ''' </summary>
    Public Function SaveDealerNetwork(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveDealerNetwork
        Return MyBase.Channel.SaveDealerNetwork(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the network save, with the same serialization behaviour.
    ''' </summary>
    Public Function SaveDealerNetworkAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveDealerNetworkAsync
        Return MyBase.Channel.SaveDealerNetworkAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only pass-through returning a DataSet.
    ''' </summary>
    Public Function SelfBillingPeriodList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillingPeriodList
        Return MyBase.Channel.SelfBillingPeriodList(strDealerCode)
    End Function
    
    Public Function SelfBillingPeriodListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillingPeriodListAsync
        Return MyBase.Channel.SelfBillingPeriodListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' CutOffDate comes first here, before the dealer code. Being a Date, it cannot be omitted;
    ''' Nothing sends Date.MinValue.
    ''' </summary>
    Public Function DealersToBePaidPayments(ByVal CutOffDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealersToBePaidPayments
        Return MyBase.Channel.DealersToBePaidPayments(CutOffDate, strDealerCode)
    End Function
    
    Public Function DealersToBePaidPaymentsAsync(ByVal CutOffDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealersToBePaidPaymentsAsync
        Return MyBase.Channel.DealersToBePaidPaymentsAsync(CutOffDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' FromDate, Todate, then dealer code. The range is forwarded without any ordering check, so an
    ''' inverted range reaches the service unchanged.
    ''' </summary>
    Public Function BACSpaymentList(ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BACSpaymentList
        Return MyBase.Channel.BACSpaymentList(FromDate, Todate, strDealerCode)
    End Function
    
    Public Function BACSpaymentListAsync(ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BACSpaymentListAsync
        Return MyBase.Channel.BACSpaymentListAsync(FromDate, Todate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ReportName and twenty string parameters are forwarded strictly by position after the dealer
    ''' code. Param1 through Param20 keep their order, so a value shifted by one slot goes to the
    ''' wrong parameter with no compile-time error. Each unused slot must still be passed, for
    ''' example as Nothing.
    ''' </summary>
    Public Function GetReportDataSource(ByVal strDealerCode As String, ByVal ReportName As String, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal Param11 As String, ByVal Param12 As String, ByVal Param13 As String, ByVal Param14 As String, ByVal Param15 As String, ByVal Param16 As String, ByVal Param17 As String, ByVal Param18 As String, ByVal Param19 As String, ByVal Param20 As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetReportDataSource
        Return MyBase.Channel.GetReportDataSource(strDealerCode, ReportName, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, Param11, Param12, Param13, Param14, Param15, Param16, Param17, Param18, Param19, Param20)
    End Function
    
    ''' <summary>
    ''' Task-returning twin with the same twenty-two string arguments in the same order.
    ''' </summary>
    Public Function GetReportDataSourceAsync(ByVal strDealerCode As String, ByVal ReportName As String, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal Param11 As String, ByVal Param12 As String, ByVal Param13 As String, ByVal Param14 As String, ByVal Param15 As String, ByVal Param16 As String, ByVal Param17 As String, ByVal Param18 As String, ByVal Param19 As String, ByVal Param20 As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetReportDataSourceAsync
        Return MyBase.Channel.GetReportDataSourceAsync(strDealerCode, ReportName, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, Param11, Param12, Param13, Param14, Param15, Param16, Param17, Param18, Param19, Param20)
    End Function
    
    ''' <summary>
    ''' Employee id, date range, then dealer code; forwarded unchanged without checking the range.
    ''' </summary>
    Public Function DealerAccountManagerPerformanceReportByGroup(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerAccountManagerPerformanceReportByGroup
        Return MyBase.Channel.DealerAccountManagerPerformanceReportByGroup(iEmployeeID, FromDate, Todate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the performance report.
    ''' </summary>
    Public Function DealerAccountManagerPerformanceReportByGroupAsync(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerAccountManagerPerformanceReportByGroupAsync
        Return MyBase.Channel.DealerAccountManagerPerformanceReportByGroupAsync(iEmployeeID, FromDate, Todate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Nine positional arguments: four strings, two dates, the CallingFrom and Status integers,
    ''' then the dealer code. The integers are sent as given, with no range check here.
    ''' </summary>
    Public Function DealerReturnSearchForManager(ByVal reference As String, ByVal dealer As String, ByVal RANumber As String, ByVal TrackableNumber As String, ByVal FromDate As Date, ByVal Todate As Date, ByVal CallingFrom As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnSearchForManager
        Return MyBase.Channel.DealerReturnSearchForManager(reference, dealer, RANumber, TrackableNumber, FromDate, Todate, CallingFrom, Status, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the manager search, keeping the same nine-argument order.
    ''' </summary>
    Public Function DealerReturnSearchForManagerAsync(ByVal reference As String, ByVal dealer As String, ByVal RANumber As String, ByVal TrackableNumber As String, ByVal FromDate As Date, ByVal Todate As Date, ByVal CallingFrom As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnSearchForManagerAsync
        Return MyBase.Channel.DealerReturnSearchForManagerAsync(reference, dealer, RANumber, TrackableNumber, FromDate, Todate, CallingFrom, Status, strDealerCode)
    End Function
End Class
