' Forwards a SOAP web-service contract's operations for inventory, payment terms, payments and
' allocations, gift vouchers and goods-received records to the service through the channel that
' ClientBase supplies. Most members are one-line pass-throughs in synchronous and Task-returning
' pairs, and each returns the service's DataSet, or a Task of it, unchanged. A few operations
' exchange request and response wrapper objects. For those, an Advanced-hidden member implements
' the contract with the wrappers, and a public overload with flat parameters builds the request,
' calls through the interface and unpacks the result. Every operation carries a dealer code
' string, and nothing here catches exceptions, so channel errors and timeouts reach the caller.
' Option Strict Off lets implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Sends all eight filter values positionally to the service operation of the same name and
    ''' returns its DataSet as received. The integer codes for category, department, status, site
    ''' and report type get no range check here, so their valid values are whatever the service
    ''' accepts.
    ''' </summary>
    Public Function ListInventoryAllReport(ByVal strProductCode As String, ByVal strProductName As String, ByVal intCategory As Integer, ByVal intDepartment As Integer, ByVal intCurrentStatus As Integer, ByVal intSite As Integer, ByVal intReportType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListInventoryAllReport
        ' Channel is the typed proxy held by ClientBase. This synchronous call blocks until the
        ' service replies or the binding's timeout elapses.
        Return MyBase.Channel.ListInventoryAllReport(strProductCode, strProductName, intCategory, intDepartment, intCurrentStatus, intSite, intReportType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the call above with identical arguments. The channel's Task is handed
    ''' back unawaited, so the caller decides when to wait for the reply.
    ''' </summary>
    Public Function ListInventoryAllReportAsync(ByVal strProductCode As String, ByVal strProductName As String, ByVal intCategory As Integer, ByVal intDepartment As Integer, ByVal intCurrentStatus As Integer, ByVal intSite As Integer, ByVal intReportType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListInventoryAllReportAsync
        Return MyBase.Channel.ListInventoryAllReportAsync(strProductCode, strProductName, intCategory, intDepartment, intCurrentStatus, intSite, intReportType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract-bound form of the search, which takes and returns the message wrapper objects
    ''' directly. EditorBrowsableState.Advanced hides it from IntelliSense in the default view and
    ''' steers callers to the flat overload below, but it stays public and callable.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function StockInventorySearch(ByVal request As EmailReaderService.ws.StockInventorySearch) As EmailReaderService.ws.StockInventorySearch1 Implements EmailReaderService.ws.wsMainSoap.StockInventorySearch
        Return MyBase.Channel.StockInventorySearch(request)
    End Function
    
    ''' <summary>
    ''' Flat-parameter overload that copies the ten search arguments into a new request wrapper,
    ''' sends it, and returns only the DataSet from the response. Overload resolution keeps the two
    ''' forms apart: a call with ten values such as (1, "A1", "Name", True, False, 2, 3, True, 4,
    ''' dealer) lands here, while a call with one StockInventorySearch object goes to the member
    ''' above.
    ''' </summary>
    Public Function StockInventorySearch(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String) As System.Data.DataSet
        ' A new request object is built on every call, so concurrent calls through the same client
        ' do not share a request instance.
        Dim inValue As EmailReaderService.ws.StockInventorySearch = New EmailReaderService.ws.StockInventorySearch()
        inValue.SiteID = SiteID
        inValue.ProductCode = ProductCode
        inValue.ProductName = ProductName
        inValue.IsbActive = IsbActive
        inValue.WithDetail = WithDetail
        inValue.DepartmentID = DepartmentID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.IsStockInHand = IsStockInHand
        inValue.LocationID = LocationID
        ' Field names mirror the parameters one to one, including IsbActive as spelled. A renamed
        ' parameter still has to be assigned to the matching wrapper field here.
        inValue.DealerCode = DealerCode
        ' The cast to the contract interface binds the call to the member that Implements
        ' StockInventorySearch, which is the wrapper overload above. The request therefore travels
        ' the same path a direct wrapper call would, instead of re-entering this overload.
        Dim retVal As EmailReaderService.ws.StockInventorySearch1 = CType(Me,EmailReaderService.ws.wsMainSoap).StockInventorySearch(inValue)
        ' Only StockInventorySearchResult is read from the response wrapper and handed to the
        ' caller.
        Return retVal.StockInventorySearchResult
    End Function
    
    ''' <summary>
    ''' Advanced-hidden async counterpart that takes the request wrapper and yields a Task of the
    ''' response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function StockInventorySearchAsync(ByVal request As EmailReaderService.ws.StockInventorySearch) As System.Threading.Tasks.Task(Of EmailReaderService.ws.StockInventorySearch1) Implements EmailReaderService.ws.wsMainSoap.StockInventorySearchAsync
        Return MyBase.Channel.StockInventorySearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous flat overload. Unlike that overload, it returns
    ''' Task(Of StockInventorySearch1) rather than a DataSet, so the caller must read
    ''' StockInventorySearchResult from the completed response itself.
    ''' </summary>
    Public Function StockInventorySearchAsync(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.StockInventorySearch1)
        Dim inValue As EmailReaderService.ws.StockInventorySearch = New EmailReaderService.ws.StockInventorySearch()
        inValue.SiteID = SiteID
        inValue.ProductCode = ProductCode
        inValue.ProductName = ProductName
        inValue.IsbActive = IsbActive
        inValue.WithDetail = WithDetail
        inValue.DepartmentID = DepartmentID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.IsStockInHand = IsStockInHand
        inValue.LocationID = LocationID
        inValue.DealerCode = DealerCode
        ' The interface cast binds to the wrapper-based async member above, and the resulting Task
        ' is returned without awaiting.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).StockInventorySearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Detail lookup keyed by one product id and one site id. WithDetail and DetailType are
    ''' forwarded as given, and the client does not interpret them.
    ''' </summary>
    Public Function StockInventoryDetailSearch(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal WithDetail As Boolean, ByVal DetailType As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockInventoryDetailSearch
        Return MyBase.Channel.StockInventoryDetailSearch(SiteID, ProductID, WithDetail, DetailType, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the same five positional arguments.
    ''' </summary>
    Public Function StockInventoryDetailSearchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal WithDetail As Boolean, ByVal DetailType As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockInventoryDetailSearchAsync
        Return MyBase.Channel.StockInventoryDetailSearchAsync(SiteID, ProductID, WithDetail, DetailType, DealerCode)
    End Function
    
    ''' <summary>
    ''' isFormSetup is typed Integer, not Boolean, so the caller passes a number for the service to
    ''' interpret. Nothing here restricts it to 0 or 1.
    ''' </summary>
    Public Function PaymentTermList(ByVal CountryID As Integer, ByVal isFormSetup As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentTermList
        Return MyBase.Channel.PaymentTermList(CountryID, isFormSetup, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin. The three arguments keep the same order: country, form-setup flag, dealer code.
    ''' </summary>
    Public Function PaymentTermListAsync(ByVal CountryID As Integer, ByVal isFormSetup As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentTermListAsync
        Return MyBase.Channel.PaymentTermListAsync(CountryID, isFormSetup, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns whatever DataSet the service replies with. This method neither reads nor alters
    ''' dsChanges itself, so callers should take results from the returned set.
    ''' </summary>
    Public Function PaymentTermsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentTermsSave
        Return MyBase.Channel.PaymentTermsSave(dsChanges, strDealerCode)
    End Function
    
    Public Function PaymentTermsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentTermsSaveAsync
        Return MyBase.Channel.PaymentTermsSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reads by PaymentTermID. PaymentTermScheduleSave below is the operation that takes a changes
    ''' DataSet instead of an id.
    ''' </summary>
    Public Function PaymentTermScheduleList(ByVal PaymentTermID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentTermScheduleList
        Return MyBase.Channel.PaymentTermScheduleList(PaymentTermID, strDealerCode)
    End Function
    
    Public Function PaymentTermScheduleListAsync(ByVal PaymentTermID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentTermScheduleListAsync
        Return MyBase.Channel.PaymentTermScheduleListAsync(PaymentTermID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same two-argument shape as PaymentTermsSave (changes DataSet, then dealer code), but it
    ''' calls a different service operation.
    ''' </summary>
    Public Function PaymentTermScheduleSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentTermScheduleSave
        Return MyBase.Channel.PaymentTermScheduleSave(dsChanges, strDealerCode)
    End Function
    
    Public Function PaymentTermScheduleSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentTermScheduleSaveAsync
        Return MyBase.Channel.PaymentTermScheduleSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the dealer code is sent, so this list has no other client-side filter.
    ''' </summary>
    Public Function PaymentTermTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentTermTypeList
        Return MyBase.Channel.PaymentTermTypeList(strDealerCode)
    End Function
    
    Public Function PaymentTermTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentTermTypeListAsync
        Return MyBase.Channel.PaymentTermTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' bCreditTerms is sent as a Boolean flag. The client applies no filtering of its own to the
    ''' returned rows.
    ''' </summary>
    Public Function PaymentTermNewList(ByVal bCreditTerms As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentTermNewList
        Return MyBase.Channel.PaymentTermNewList(bCreditTerms, strDealerCode)
    End Function
    
    Public Function PaymentTermNewListAsync(ByVal bCreditTerms As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentTermNewListAsync
        Return MyBase.Channel.PaymentTermNewListAsync(bCreditTerms, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches by PaymentID, with no other filter sent.
    ''' </summary>
    Public Function PaymentList(ByVal PaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentList
        Return MyBase.Channel.PaymentList(PaymentID, strDealerCode)
    End Function
    
    Public Function PaymentListAsync(ByVal PaymentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentListAsync
        Return MyBase.Channel.PaymentListAsync(PaymentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by a sale order id rather than a payment id, unlike PaymentList above.
    ''' </summary>
    Public Function PaymentListForSaleFulfilment(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentListForSaleFulfilment
        Return MyBase.Channel.PaymentListForSaleFulfilment(SaleOrderID, strDealerCode)
    End Function
    
    Public Function PaymentListForSaleFulfilmentAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentListForSaleFulfilmentAsync
        Return MyBase.Channel.PaymentListForSaleFulfilmentAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches by PaymentMethodID. The returned DataSet is passed through unchanged.
    ''' </summary>
    Public Function PaymentMethodList(ByVal PaymentMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentMethodList
        Return MyBase.Channel.PaymentMethodList(PaymentMethodID, strDealerCode)
    End Function
    
    Public Function PaymentMethodListAsync(ByVal PaymentMethodID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentMethodListAsync
        Return MyBase.Channel.PaymentMethodListAsync(PaymentMethodID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' PaymentUpdate and PaymentUpdateForDealerPayments below take identical parameter lists in the
    ''' same order. Only the service operation invoked differs, so calling the wrong one compiles,
    ''' and nothing in this class distinguishes them.
    ''' </summary>
    Public Function PaymentUpdate(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentUpdate
        Return MyBase.Channel.PaymentUpdate(dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode)
    End Function
    
    Public Function PaymentUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentUpdateAsync
        Return MyBase.Channel.PaymentUpdateAsync(dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same six arguments as PaymentUpdate, routed to a separate service operation.
    ''' </summary>
    Public Function PaymentUpdateForDealerPayments(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentUpdateForDealerPayments
        Return MyBase.Channel.PaymentUpdateForDealerPayments(dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode)
    End Function
    
    Public Function PaymentUpdateForDealerPaymentsAsync(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentUpdateForDealerPaymentsAsync
        Return MyBase.Channel.PaymentUpdateForDealerPaymentsAsync(dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The validation outcome comes back as a DataSet, not a Boolean, so callers inspect its
    ''' contents for the result.
    ''' </summary>
    Public Function ReceiveMakeBatchPaymentsValidate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReceiveMakeBatchPaymentsValidate
        Return MyBase.Channel.ReceiveMakeBatchPaymentsValidate(dsChanges, strDealerCode)
    End Function
    
    Public Function ReceiveMakeBatchPaymentsValidateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReceiveMakeBatchPaymentsValidateAsync
        Return MyBase.Channel.ReceiveMakeBatchPaymentsValidateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the changes DataSet and the dealer code, without the invoice, site, employee and
    ''' invoice-type arguments that PaymentUpdate sends.
    ''' </summary>
    Public Function PaymentUpdateWithOutAllocation(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentUpdateWithOutAllocation
        Return MyBase.Channel.PaymentUpdateWithOutAllocation(dsChanges, strDealerCode)
    End Function
    
    Public Function PaymentUpdateWithOutAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentUpdateWithOutAllocationAsync
        Return MyBase.Channel.PaymentUpdateWithOutAllocationAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Twelve positional arguments, with three Date values (FromDate, ToDate, then nDate after the
    ''' flags) and four adjacent Booleans. Because neighbours share types, a swapped pair still
    ''' compiles, so argument order must match this signature exactly.
    ''' </summary>
    Public Function PaymentAllocationForContra(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentAllocationForContra
        Return MyBase.Channel.PaymentAllocationForContra(dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode)
    End Function
    
    Public Function PaymentAllocationForContraAsync(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentAllocationForContraAsync
        Return MyBase.Channel.PaymentAllocationForContraAsync(dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same parameters in the same order as PaymentAllocationForContra; only the service operation
    ''' differs.
    ''' </summary>
    Public Function PaymentAllocation(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentAllocation
        Return MyBase.Channel.PaymentAllocation(dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode)
    End Function
    
    Public Function PaymentAllocationAsync(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentAllocationAsync
        Return MyBase.Channel.PaymentAllocationAsync(dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a Dealers DataSet where PaymentAllocation takes a single CustomerID, and CutoffDate
    ''' where it takes ToDate. The remaining flags and nDate keep the same order.
    ''' </summary>
    Public Function PaymentAllocationForDealerBatch(ByVal Dealers As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal CutoffDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentAllocationForDealerBatch
        Return MyBase.Channel.PaymentAllocationForDealerBatch(Dealers, SiteID, EmployeeID, FromDate, CutoffDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode)
    End Function
    
    Public Function PaymentAllocationForDealerBatchAsync(ByVal Dealers As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal CutoffDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentAllocationForDealerBatchAsync
        Return MyBase.Channel.PaymentAllocationForDealerBatchAsync(Dealers, SiteID, EmployeeID, FromDate, CutoffDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Like PaymentAllocation but with no bEditPayment flag, so nDate follows bSalesL directly. A
    ''' call copied from PaymentAllocation needs that argument removed, or a Boolean lands where a
    ''' Date is expected.
    ''' </summary>
    Public Function UnMatchAllocation(ByVal dsunMatchAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UnMatchAllocation
        Return MyBase.Channel.UnMatchAllocation(dsunMatchAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode)
    End Function
    
    Public Function UnMatchAllocationAsync(ByVal dsunMatchAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UnMatchAllocationAsync
        Return MyBase.Channel.UnMatchAllocationAsync(dsunMatchAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Compared with UnMatchAllocation, this adds ShiftID and WorkstationID between CustomerID and
    ''' FromDate, and positional callers must keep that placement.
    ''' </summary>
    Public Function ReverseAllocation(ByVal dsReverse As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReverseAllocation
        Return MyBase.Channel.ReverseAllocation(dsReverse, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode)
    End Function
    
    Public Function ReverseAllocationAsync(ByVal dsReverse As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReverseAllocationAsync
        Return MyBase.Channel.ReverseAllocationAsync(dsReverse, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends two DataSets, payments first and then invoices, followed by the same argument sequence
    ''' as ReverseAllocation. The flat PaymentSaveWithCv2AvsCheck reuses this sequence and adds an
    ''' array of DataSets before the dealer code.
    ''' </summary>
    Public Function ReceiveMakePayments(ByVal dsPayments As System.Data.DataSet, ByVal dsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReceiveMakePayments
        Return MyBase.Channel.ReceiveMakePayments(dsPayments, dsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode)
    End Function
    
    Public Function ReceiveMakePaymentsAsync(ByVal dsPayments As System.Data.DataSet, ByVal dsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReceiveMakePaymentsAsync
        Return MyBase.Channel.ReceiveMakePaymentsAsync(dsPayments, dsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the seventh argument here, between reference and iAccMgrID, not last as
    ''' in most operations of this class. Positional calls must not append it at the end.
    ''' </summary>
    Public Function getAccountBalanceList(ByVal IsdealerOrCustomer As Boolean, ByVal Isoutstanding As Boolean, ByVal CustName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal reference As String, ByVal strDealerCode As String, ByVal iAccMgrID As Integer, ByVal iCustomerCategoryID As Integer, ByVal SourceID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.getAccountBalanceList
        Return MyBase.Channel.getAccountBalanceList(IsdealerOrCustomer, Isoutstanding, CustName, FromDate, ToDate, reference, strDealerCode, iAccMgrID, iCustomerCategoryID, SourceID)
    End Function
    
    Public Function getAccountBalanceListAsync(ByVal IsdealerOrCustomer As Boolean, ByVal Isoutstanding As Boolean, ByVal CustName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal reference As String, ByVal strDealerCode As String, ByVal iAccMgrID As Integer, ByVal iCustomerCategoryID As Integer, ByVal SourceID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.getAccountBalanceListAsync
        Return MyBase.Channel.getAccountBalanceListAsync(IsdealerOrCustomer, Isoutstanding, CustName, FromDate, ToDate, reference, strDealerCode, iAccMgrID, iCustomerCategoryID, SourceID)
    End Function
    
    ''' <summary>
    ''' ID and Type are adjacent Integers, so swapping them still compiles. The client passes both
    ''' as given.
    ''' </summary>
    Public Function ShowHistory(ByVal ID As Integer, ByVal Type As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ShowHistory
        Return MyBase.Channel.ShowHistory(ID, Type, strDealerCode)
    End Function
    
    Public Function ShowHistoryAsync(ByVal ID As Integer, ByVal Type As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ShowHistoryAsync
        Return MyBase.Channel.ShowHistoryAsync(ID, Type, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code comes third here, before ContraDate and CustomerID, unlike ShowHistory where
    ''' it is last.
    ''' </summary>
    Public Function ShowHistoryForContra(ByVal ID As Integer, ByVal Type As Integer, ByVal strDealerCode As String, ByVal ContraDate As Date, ByVal CustomerID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ShowHistoryForContra
        Return MyBase.Channel.ShowHistoryForContra(ID, Type, strDealerCode, ContraDate, CustomerID)
    End Function
    
    Public Function ShowHistoryForContraAsync(ByVal ID As Integer, ByVal Type As Integer, ByVal strDealerCode As String, ByVal ContraDate As Date, ByVal CustomerID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ShowHistoryForContraAsync
        Return MyBase.Channel.ShowHistoryForContraAsync(ID, Type, strDealerCode, ContraDate, CustomerID)
    End Function
    
    ''' <summary>
    ''' DateFrom and DateTo are sent as given. The client does not check that DateFrom precedes
    ''' DateTo.
    ''' </summary>
    Public Function PaymentReportList(ByVal SiteID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PaymentMethodID As Integer, ByVal CustomerName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PaymentReportList
        Return MyBase.Channel.PaymentReportList(SiteID, DateFrom, DateTo, PaymentMethodID, CustomerName, strDealerCode)
    End Function
    
    Public Function PaymentReportListAsync(ByVal SiteID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PaymentMethodID As Integer, ByVal CustomerName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PaymentReportListAsync
        Return MyBase.Channel.PaymentReportListAsync(SiteID, DateFrom, DateTo, PaymentMethodID, CustomerName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced-hidden contract member that takes the full request wrapper. The flat overload below
    ''' is the one shown in IntelliSense by default.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PaymentSaveWithCv2AvsCheck(ByVal request As EmailReaderService.ws.PaymentSaveWithCv2AvsCheckRequest) As EmailReaderService.ws.PaymentSaveWithCv2AvsCheckResponse Implements EmailReaderService.ws.wsMainSoap.PaymentSaveWithCv2AvsCheck
        Return MyBase.Channel.PaymentSaveWithCv2AvsCheck(request)
    End Function
    
    ''' <summary>
    ''' Flat overload with fifteen parameters, including the array of DataSets arrDsCv2Avs. It
    ''' builds the request, sends it, and reduces the response to its Boolean
    ''' PaymentSaveWithCv2AvsCheckResult.
    ''' </summary>
    Public Function PaymentSaveWithCv2AvsCheck(ByVal mdsPayments As System.Data.DataSet, ByVal mdsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkStationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal boolUnallocated As Boolean, ByVal boolPLedger As Boolean, ByVal boolSLedger As Boolean, ByVal Now As Date, ByVal arrDsCv2Avs() As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.PaymentSaveWithCv2AvsCheckRequest = New EmailReaderService.ws.PaymentSaveWithCv2AvsCheckRequest()
        inValue.mdsPayments = mdsPayments
        inValue.mdsInvoice = mdsInvoice
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.CustomerID = CustomerID
        inValue.ShiftID = ShiftID
        inValue.WorkStationID = WorkStationID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.boolUnallocated = boolUnallocated
        inValue.boolPLedger = boolPLedger
        inValue.boolSLedger = boolSLedger
        ' Inside this method the parameter named Now shadows the Visual Basic Now property, so
        ' this line copies the caller's date argument, not the current clock time. If the
        ' parameter were renamed and this line left as it is, it would compile under these options
        ' and send the current time instead.
        inValue.Now = Now
        ' The array reference is assigned as it is, with no copy or check of its elements or
        ' length on the client.
        inValue.arrDsCv2Avs = arrDsCv2Avs
        inValue.strDealerCode = strDealerCode
        ' The interface cast binds to the wrapper-based member above rather than back to this
        ' overload.
        Dim retVal As EmailReaderService.ws.PaymentSaveWithCv2AvsCheckResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PaymentSaveWithCv2AvsCheck(inValue)
        Return retVal.PaymentSaveWithCv2AvsCheckResult
    End Function
    
    ''' <summary>
    ''' Advanced-hidden async form that passes the request wrapper straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PaymentSaveWithCv2AvsCheckAsync(ByVal request As EmailReaderService.ws.PaymentSaveWithCv2AvsCheckRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PaymentSaveWithCv2AvsCheckResponse) Implements EmailReaderService.ws.wsMainSoap.PaymentSaveWithCv2AvsCheckAsync
        Return MyBase.Channel.PaymentSaveWithCv2AvsCheckAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous flat overload, but the returned Task yields the
    ''' whole response wrapper, not a Boolean. Callers read PaymentSaveWithCv2AvsCheckResult after
    ''' completion.
    ''' </summary>
    Public Function PaymentSaveWithCv2AvsCheckAsync(ByVal mdsPayments As System.Data.DataSet, ByVal mdsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkStationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal boolUnallocated As Boolean, ByVal boolPLedger As Boolean, ByVal boolSLedger As Boolean, ByVal Now As Date, ByVal arrDsCv2Avs() As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PaymentSaveWithCv2AvsCheckResponse)
        Dim inValue As EmailReaderService.ws.PaymentSaveWithCv2AvsCheckRequest = New EmailReaderService.ws.PaymentSaveWithCv2AvsCheckRequest()
        inValue.mdsPayments = mdsPayments
        inValue.mdsInvoice = mdsInvoice
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.CustomerID = CustomerID
        inValue.ShiftID = ShiftID
        inValue.WorkStationID = WorkStationID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.boolUnallocated = boolUnallocated
        inValue.boolPLedger = boolPLedger
        inValue.boolSLedger = boolSLedger
        ' Here too Now refers to the parameter, not the current time.
        inValue.Now = Now
        inValue.arrDsCv2Avs = arrDsCv2Avs
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PaymentSaveWithCv2AvsCheckAsync(inValue)
    End Function
    
    ''' <summary>
    ''' bOnlyOustanding is forwarded under its name as spelled. Since the argument is positional,
    ''' the spelling matters only to callers using named arguments.
    ''' </summary>
    Public Function SearchVoucher(ByVal VoucherReference As String, ByVal bOnlyOustanding As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SearchVoucher
        Return MyBase.Channel.SearchVoucher(VoucherReference, bOnlyOustanding, strDealerCode)
    End Function
    
    Public Function SearchVoucherAsync(ByVal VoucherReference As String, ByVal bOnlyOustanding As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SearchVoucherAsync
        Return MyBase.Channel.SearchVoucherAsync(VoucherReference, bOnlyOustanding, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iVoucherVal and iGroupBy are plain Integers passed through. The client attaches no meaning
    ''' to their values.
    ''' </summary>
    Public Function GiftVoucherSummaryReport(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GiftVoucherSummaryReport
        Return MyBase.Channel.GiftVoucherSummaryReport(dtStartDate, dtEndDate, iSiteID, iVoucherVal, iGroupBy, strDealerCode)
    End Function
    
    Public Function GiftVoucherSummaryReportAsync(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GiftVoucherSummaryReportAsync
        Return MyBase.Channel.GiftVoucherSummaryReportAsync(dtStartDate, dtEndDate, iSiteID, iVoucherVal, iGroupBy, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes two independent date ranges as four consecutive Dates, in the order issued-from,
    ''' issued-to, redeemed-from, redeemed-to. All four share a type, so a misordered call still
    ''' compiles.
    ''' </summary>
    Public Function GiftVoucherDetailReport(ByVal dtIssuedDateFrom As Date, ByVal dtIssuedDateTo As Date, ByVal dtRedeemedDateFrom As Date, ByVal dtRedeemedDateTo As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iVoucherStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GiftVoucherDetailReport
        Return MyBase.Channel.GiftVoucherDetailReport(dtIssuedDateFrom, dtIssuedDateTo, dtRedeemedDateFrom, dtRedeemedDateTo, iSiteID, iVoucherVal, iVoucherStatus, strDealerCode)
    End Function
    
    Public Function GiftVoucherDetailReportAsync(ByVal dtIssuedDateFrom As Date, ByVal dtIssuedDateTo As Date, ByVal dtRedeemedDateFrom As Date, ByVal dtRedeemedDateTo As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iVoucherStatus As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GiftVoucherDetailReportAsync
        Return MyBase.Channel.GiftVoucherDetailReportAsync(dtIssuedDateFrom, dtIssuedDateTo, dtRedeemedDateFrom, dtRedeemedDateTo, iSiteID, iVoucherVal, iVoucherStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches by GRNID alone, with the dealer code.
    ''' </summary>
    Public Function GRNList(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNList
        Return MyBase.Channel.GRNList(GRNID, strDealerCode)
    End Function
    
    Public Function GRNListAsync(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNListAsync
        Return MyBase.Channel.GRNListAsync(GRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced-hidden contract member that saves goods-received data through the wrapper objects.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GRNSave(ByVal request As EmailReaderService.ws.GRNSaveRequest) As EmailReaderService.ws.GRNSaveResponse Implements EmailReaderService.ws.wsMainSoap.GRNSave
        Return MyBase.Channel.GRNSave(request)
    End Function
    
    ''' <summary>
    ''' sTrackableError is ByRef: its current value goes into the request, and after the call it is
    ''' overwritten with the response's sTrackableError. For example, a caller variable holding
    ''' "old" is sent as "old", and afterwards it holds whatever text the service placed in that
    ''' field.
    ''' </summary>
    Public Function GRNSave(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal dsPurchaseOrder As System.Data.DataSet, ByRef sTrackableError As String, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GRNSaveRequest = New EmailReaderService.ws.GRNSaveRequest()
        inValue.dsChanges = dsChanges
        inValue.dsReceivedGoods = dsReceivedGoods
        inValue.dsPurchaseOrder = dsPurchaseOrder
        ' The incoming text is sent to the service as well. A caller reusing one variable across
        ' calls therefore sends the previous call's text unless it resets the variable.
        inValue.sTrackableError = sTrackableError
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.GRNSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).GRNSave(inValue)
        ' The write-back happens only after GRNSave returns. If the call throws, the caller's
        ' sTrackableError keeps the value it had before.
        sTrackableError = retVal.sTrackableError
        ' The DataSet is the return value, and the error text travels separately through the ByRef
        ' argument.
        Return retVal.GRNSaveResult
    End Function
    
    ''' <summary>
    ''' The async form takes and returns only the wrapper objects, with no ByRef write-back. The
    ''' caller reads sTrackableError and GRNSaveResult from the completed response itself.
    ''' </summary>
    Public Function GRNSaveAsync(ByVal request As EmailReaderService.ws.GRNSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GRNSaveResponse) Implements EmailReaderService.ws.wsMainSoap.GRNSaveAsync
        Return MyBase.Channel.GRNSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' Advanced-hidden contract member for the byte-array variant of the goods-received save.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GRNSaveByte(ByVal request As EmailReaderService.ws.GRNSaveByteRequest) As EmailReaderService.ws.GRNSaveByteResponse Implements EmailReaderService.ws.wsMainSoap.GRNSaveByte
        Return MyBase.Channel.GRNSaveByte(request)
    End Function
    
    ''' <summary>
    ''' Byte-array variant of GRNSave. It takes byteMergedData in place of the changes and
    ''' received-goods DataSets and returns a byte array, while sTrackableError gets the same
    ''' in-and-out ByRef handling as in GRNSave.
    ''' </summary>
    Public Function GRNSaveByte(ByVal byteMergedData() As Byte, ByVal dsPurchaseOrder As System.Data.DataSet, ByRef sTrackableError As String, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.GRNSaveByteRequest = New EmailReaderService.ws.GRNSaveByteRequest()
        inValue.byteMergedData = byteMergedData
        inValue.dsPurchaseOrder = dsPurchaseOrder
        inValue.sTrackableError = sTrackableError
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.GRNSaveByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).GRNSaveByte(inValue)
        ' Written back only after the call returns, as in GRNSave.
        sTrackableError = retVal.sTrackableError
        Return retVal.GRNSaveByteResult
    End Function
    
    ''' <summary>
    ''' Async wrapper form. The caller reads sTrackableError and GRNSaveByteResult from the
    ''' completed response.
    ''' </summary>
    Public Function GRNSaveByteAsync(ByVal request As EmailReaderService.ws.GRNSaveByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GRNSaveByteResponse) Implements EmailReaderService.ws.wsMainSoap.GRNSaveByteAsync
        Return MyBase.Channel.GRNSaveByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Sends a changes DataSet and returns the service's reply DataSet unchanged.
    ''' </summary>
    Public Function SaveGRNInvoicePaymentUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveGRNInvoicePaymentUpdate
        Return MyBase.Channel.SaveGRNInvoicePaymentUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveGRNInvoicePaymentUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveGRNInvoicePaymentUpdateAsync
        Return MyBase.Channel.SaveGRNInvoicePaymentUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bAll, iPurchaseOrderID and iSupplierID are sent alongside GRNID. The client does not combine
    ''' or validate them.
    ''' </summary>
    Public Function GRNReceivableProductList(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNReceivableProductList
        Return MyBase.Channel.GRNReceivableProductList(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode)
    End Function
    
    Public Function GRNReceivableProductListAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNReceivableProductListAsync
        Return MyBase.Channel.GRNReceivableProductListAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes both a GRN id and a detail id, and forwards each one as given.
    ''' </summary>
    Public Function GRNDetailList(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNDetailList
        Return MyBase.Channel.GRNDetailList(iGRNID, iGRNDetailID, strDealerCode)
    End Function
    
    Public Function GRNDetailListAsync(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNDetailListAsync
        Return MyBase.Channel.GRNDetailListAsync(iGRNID, iGRNDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The changes DataSet is sent together with a separate iGRNID argument, which the client does
    ''' not reconcile with the DataSet's contents.
    ''' </summary>
    Public Function GRNDetailSave(ByVal dsChanges As System.Data.DataSet, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNDetailSave
        Return MyBase.Channel.GRNDetailSave(dsChanges, iGRNID, strDealerCode)
    End Function
    
    Public Function GRNDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNDetailSaveAsync
        Return MyBase.Channel.GRNDetailSaveAsync(dsChanges, iGRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fifteen positional arguments: nine Strings, four Integers and two Dates. With so many
    ''' same-typed neighbours, a misplaced argument compiles, so calls must follow this order
    ''' exactly or use named arguments.
    ''' </summary>
    Public Function GRNSearch(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNSearch
        Return MyBase.Channel.GRNSearch(GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the identical fifteen-argument order.
    ''' </summary>
    Public Function GRNSearchAsync(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNSearchAsync
        Return MyBase.Channel.GRNSearchAsync(GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lookup by GRN reference alone, sent with the dealer code. GRNSearch above accepts a
    ''' reference too, among many other filters.
    ''' </summary>
    Public Function GRNSearchByGRNRef(ByVal GrnRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNSearchByGRNRef
        Return MyBase.Channel.GRNSearchByGRNRef(GrnRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin that returns the channel's Task unawaited.
    ''' </summary>
    Public Function GRNSearchByGRNRefAsync(ByVal GrnRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNSearchByGRNRefAsync
        Return MyBase.Channel.GRNSearchByGRNRefAsync(GrnRef, strDealerCode)
    End Function
End Class
