' Forwards calls to a remote SOAP service through a WCF client channel, with one blocking method
' and one Task-returning method per service operation. Each of these methods hands its arguments
' unchanged to the inherited ClientBase Channel, and WCF serializes the request and deserializes
' the reply. Three operations use request and response message objects. For these, the
' interface-bound method takes the message object, and a public overload with flat parameters
' fills it, calls back through the interface and, where it returns Byte(), unwraps the result
' field. The only state shared across calls is the ClientBase channel, which opens on the first
' call and is left faulted after a communication failure, so that instance can no longer be used.
' Every flat-parameter method takes a dealer code string along with its other arguments.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocks the calling thread until the reply arrives or the binding's send timeout expires. A
    ''' SOAP fault comes back as a FaultException, and a transport failure as a
    ''' CommunicationException or TimeoutException. None of these is caught here, so each one
    ''' reaches the caller directly.
    ''' </summary>
    Public Function DealerAccountManagerPerformanceReport(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerAccountManagerPerformanceReport
        Return MyBase.Channel.DealerAccountManagerPerformanceReport(iEmployeeID, FromDate, Todate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a Task without waiting for the reply, and any fault or timeout is carried in that
    ''' Task. Callers must await it or read its result to see the failure. Otherwise the exception
    ''' is never observed.
    ''' </summary>
    Public Function DealerAccountManagerPerformanceReportAsync(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerAccountManagerPerformanceReportAsync
        Return MyBase.Channel.DealerAccountManagerPerformanceReportAsync(iEmployeeID, FromDate, Todate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Integer in the reply is returned unchanged. Any sentinel value, such as zero for "none
    ''' found", comes from the service contract, and nothing here interprets it.
    ''' </summary>
    Public Function CheckForIncompleteDealerReturns(ByVal DealerReturnID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.CheckForIncompleteDealerReturns
        ' DealerReturnID and strDealerCode keep the contract's order. Swapping the order of these
        ' forwarded arguments would still compile only where the types line up, so the order must
        ' follow the interface signature.
        Return MyBase.Channel.CheckForIncompleteDealerReturns(DealerReturnID, strDealerCode)
    End Function
    
    Public Function CheckForIncompleteDealerReturnsAsync(ByVal DealerReturnID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.CheckForIncompleteDealerReturnsAsync
        Return MyBase.Channel.CheckForIncompleteDealerReturnsAsync(DealerReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DealerReturnDetailIDs travels as one string. Nothing here splits, trims or checks it, so the
    ''' caller must build it in whatever list format the service expects. An empty string is sent as
    ''' is.
    ''' </summary>
    Public Function DealerReturnDetailStatusUpdate(ByVal DealerReturnDetailIDs As String, ByVal bReject As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.DealerReturnDetailStatusUpdate
        ' bReject is forwarded as given. The Boolean in the reply is a normal return value, so a
        ' False result differs from a failed call, which throws instead of returning.
        Return MyBase.Channel.DealerReturnDetailStatusUpdate(DealerReturnDetailIDs, bReject, strDealerCode)
    End Function
    
    Public Function DealerReturnDetailStatusUpdateAsync(ByVal DealerReturnDetailIDs As String, ByVal bReject As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.DealerReturnDetailStatusUpdateAsync
        Return MyBase.Channel.DealerReturnDetailStatusUpdateAsync(DealerReturnDetailIDs, bReject, strDealerCode)
    End Function
    
    ''' <summary>
    ''' delay is an Integer passed through with no unit conversion. StartTime is sent with its
    ''' time-of-day part and Kind intact, because nothing here normalizes it.
    ''' </summary>
    Public Function GetSalesToExport(ByVal virtualSiteID As Integer, ByVal StartTime As Date, ByVal delay As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetSalesToExport
        Return MyBase.Channel.GetSalesToExport(virtualSiteID, StartTime, delay, DealerCode)
    End Function
    
    Public Function GetSalesToExportAsync(ByVal virtualSiteID As Integer, ByVal StartTime As Date, ByVal delay As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetSalesToExportAsync
        Return MyBase.Channel.GetSalesToExportAsync(virtualSiteID, StartTime, delay, DealerCode)
    End Function
    
    ''' <summary>
    ''' The whole dsChanges DataSet, with its row states, is serialized into the request. Its size
    ''' therefore drives message size, and a large reply can exceed the binding's
    ''' MaxReceivedMessageSize. The DataSet returned is a new object deserialized from the reply, so
    ''' dsChanges itself is not updated.
    ''' </summary>
    Public Function SaveDealerReturn(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturn
        Return MyBase.Channel.SaveDealerReturn(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveDealerReturnAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturnAsync
        Return MyBase.Channel.SaveDealerReturnAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The signature is the same as SaveDealerReturn, but the call goes to a separate service
    ''' operation. On the client side the two forward identically, so only the operation chosen by
    ''' name tells them apart.
    ''' </summary>
    Public Function SaveDealerReturnWithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturnWithTransaction
        Return MyBase.Channel.SaveDealerReturnWithTransaction(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveDealerReturnWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturnWithTransactionAsync
        Return MyBase.Channel.SaveDealerReturnWithTransactionAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-object form from default IntelliSense. This
    ''' steers callers to the flat overload below, while the method stays public to satisfy the
    ''' interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveDealerReturnWithTransactionByte(ByVal request As EmailReaderService.ws.SaveDealerReturnWithTransactionByteRequest) As EmailReaderService.ws.SaveDealerReturnWithTransactionByteResponse Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturnWithTransactionByte
        ' This method and its async twin are the only places that touch the channel for this
        ' operation. The flat overloads route through them, so any change here affects both
        ' calling styles.
        Return MyBase.Channel.SaveDealerReturnWithTransactionByte(request)
    End Function
    
    ''' <summary>
    ''' This overload has no Implements clause, so it exists only on the concrete client class. Code
    ''' holding the wsMainSoap interface sees only the message-object form.
    ''' </summary>
    Public Function SaveDealerReturnWithTransactionByte(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String) As Byte()
        ' A fresh request object is created on each call, so no values carry over from an earlier
        ' call.
        Dim inValue As EmailReaderService.ws.SaveDealerReturnWithTransactionByteRequest = New EmailReaderService.ws.SaveDealerReturnWithTransactionByteRequest()
        ' The array reference is assigned, not copied, so the request holds the caller's own byte
        ' array.
        inValue.dsByteChanges = dsByteChanges
        inValue.strDealerCode = strDealerCode
        ' Calling through the interface cast routes the request to the Implements method above.
        ' This keeps a single path to the channel for this operation.
        Dim retVal As EmailReaderService.ws.SaveDealerReturnWithTransactionByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaveDealerReturnWithTransactionByte(inValue)
        ' The Byte() field is returned as it arrives. If the reply leaves that field unset, the
        ' caller gets Nothing, not an empty array.
        Return retVal.SaveDealerReturnWithTransactionByteResult
    End Function
    
    ''' <summary>
    ''' This is hidden from default IntelliSense in the same way as the blocking message-object
    ''' form, and it is the interface's async entry point for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveDealerReturnWithTransactionByteAsync(ByVal request As EmailReaderService.ws.SaveDealerReturnWithTransactionByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveDealerReturnWithTransactionByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturnWithTransactionByteAsync
        Return MyBase.Channel.SaveDealerReturnWithTransactionByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking flat overload, this one returns a Task of the response wrapper, not
    ''' Byte(). After awaiting, callers must read SaveDealerReturnWithTransactionByteResult
    ''' themselves.
    ''' </summary>
    Public Function SaveDealerReturnWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveDealerReturnWithTransactionByteResponse)
        ' The request is built the same way as in the blocking overload. The two overloads must
        ' stay in step if the message gains fields.
        Dim inValue As EmailReaderService.ws.SaveDealerReturnWithTransactionByteRequest = New EmailReaderService.ws.SaveDealerReturnWithTransactionByteRequest()
        inValue.dsByteChanges = dsByteChanges
        inValue.strDealerCode = strDealerCode
        ' The Task from the interface method is returned directly, without await, so this method
        ' adds no continuation and no exception handling.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaveDealerReturnWithTransactionByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' ClockInOutDate is sent with its full time part, and nothing here truncates it to a day.
    ''' bClockOut is forwarded as given, next to the two Integer IDs.
    ''' </summary>
    Public Function ClockInOutSelect(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal ClockInOutDate As Date, ByVal bClockOut As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ClockInOutSelect
        Return MyBase.Channel.ClockInOutSelect(SiteID, EmployeeID, ClockInOutDate, bClockOut, strDealerCode)
    End Function
    
    Public Function ClockInOutSelectAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal ClockInOutDate As Date, ByVal bClockOut As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ClockInOutSelectAsync
        Return MyBase.Channel.ClockInOutSelectAsync(SiteID, EmployeeID, ClockInOutDate, bClockOut, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Any changes the service makes show up only in the returned DataSet. This is because the
    ''' reply is deserialized into a new object and is not merged back into dsChanges.
    ''' </summary>
    Public Function ClockInOutUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ClockInOutUpdate
        Return MyBase.Channel.ClockInOutUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function ClockInOutUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ClockInOutUpdateAsync
        Return MyBase.Channel.ClockInOutUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This method has seven Integer parameters in a row, so a positional mix-up still compiles.
    ''' For example, passing intSiteID where intRegionID belongs sends the site value in the region
    ''' slot. Named arguments guard against this.
    ''' </summary>
    Public Function AttendanceList(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AttendanceList
        ' The nine arguments are forwarded in declaration order. dtDateFrom and dtDateTo are sent
        ' unchecked, so a reversed range reaches the service as is.
        Return MyBase.Channel.AttendanceList(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode)
    End Function
    
    Public Function AttendanceListAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AttendanceListAsync
        Return MyBase.Channel.AttendanceListAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This lookup is keyed by ClockInTimeReasonCodeID. It is a different operation from
    ''' ClockInTimeReasonSelect below, though the two signatures differ only in the ID parameter's
    ''' name.
    ''' </summary>
    Public Function ClockInTimeReasonCodeSelect(ByVal ClockInTimeReasonCodeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ClockInTimeReasonCodeSelect
        Return MyBase.Channel.ClockInTimeReasonCodeSelect(ClockInTimeReasonCodeID, strDealerCode)
    End Function
    
    Public Function ClockInTimeReasonCodeSelectAsync(ByVal ClockInTimeReasonCodeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ClockInTimeReasonCodeSelectAsync
        Return MyBase.Channel.ClockInTimeReasonCodeSelectAsync(ClockInTimeReasonCodeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Both Integer IDs are sent exactly as supplied, and no default or zero handling happens on
    ''' the client side.
    ''' </summary>
    Public Function ClockInTimeReasonSelect(ByVal ClockInTimeReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ClockInTimeReasonSelect
        Return MyBase.Channel.ClockInTimeReasonSelect(ClockInTimeReasonID, strDealerCode)
    End Function
    
    Public Function ClockInTimeReasonSelectAsync(ByVal ClockInTimeReasonID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ClockInTimeReasonSelectAsync
        Return MyBase.Channel.ClockInTimeReasonSelectAsync(ClockInTimeReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The pattern matches the other update methods. The changed DataSet goes out whole, and the
    ''' service's view comes back as a new DataSet.
    ''' </summary>
    Public Function ClockInTimeReasonUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ClockInTimeReasonUpdate
        Return MyBase.Channel.ClockInTimeReasonUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function ClockInTimeReasonUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ClockInTimeReasonUpdateAsync
        Return MyBase.Channel.ClockInTimeReasonUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DSChanges differs from dsChanges elsewhere only in case, and VB treats the two as the same
    ''' identifier style. The DataSet is serialized the same way.
    ''' </summary>
    Public Function SaveInsurance(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveInsurance
        Return MyBase.Channel.SaveInsurance(DSChanges, strDealerCode)
    End Function
    
    Public Function SaveInsuranceAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveInsuranceAsync
        Return MyBase.Channel.SaveInsuranceAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the only input, so each call sends a request whose only content is that
    ''' string.
    ''' </summary>
    Public Function EBusinessSupplierList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EBusinessSupplierList
        Return MyBase.Channel.EBusinessSupplierList(strDealerCode)
    End Function
    
    Public Function EBusinessSupplierListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EBusinessSupplierListAsync
        Return MyBase.Channel.EBusinessSupplierListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' SupplierTypeID is forwarded without checks, so zero and negative values reach the service
    ''' unchanged.
    ''' </summary>
    Public Function EBusinessSupplierListBySupplierType(ByVal SupplierTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EBusinessSupplierListBySupplierType
        Return MyBase.Channel.EBusinessSupplierListBySupplierType(SupplierTypeID, strDealerCode)
    End Function
    
    Public Function EBusinessSupplierListBySupplierTypeAsync(ByVal SupplierTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EBusinessSupplierListBySupplierTypeAsync
        Return MyBase.Channel.EBusinessSupplierListBySupplierTypeAsync(SupplierTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bWithDetails is passed straight through. The shape of the returned DataSet depends only on
    ''' what the service puts in the reply.
    ''' </summary>
    Public Function SaleDataList(ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleDataList
        Return MyBase.Channel.SaleDataList(supplierID, bWithDetails, siteID, strDealerCode)
    End Function
    
    Public Function SaleDataListAsync(ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleDataListAsync
        Return MyBase.Channel.SaleDataListAsync(supplierID, bWithDetails, siteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strInvoiceIDs is one opaque string. The caller must format the list of IDs, because nothing
    ''' here joins, escapes or validates it.
    ''' </summary>
    Public Function SaleDataListForSeletedInvoices(ByVal strInvoiceIDs As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleDataListForSeletedInvoices
        Return MyBase.Channel.SaleDataListForSeletedInvoices(strInvoiceIDs, strDealerCode)
    End Function
    
    Public Function SaleDataListForSeletedInvoicesAsync(ByVal strInvoiceIDs As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleDataListForSeletedInvoicesAsync
        Return MyBase.Channel.SaleDataListForSeletedInvoicesAsync(strInvoiceIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The seven arguments keep the interface order. The two Booleans, bExported and bWithDetails,
    ''' are easy to swap by position, so named arguments are the safer choice.
    ''' </summary>
    Public Function SaleDataSearch(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal bExported As Boolean, ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleDataSearch
        Return MyBase.Channel.SaleDataSearch(dtStartDate, dtEndDate, bExported, supplierID, bWithDetails, siteID, strDealerCode)
    End Function
    
    Public Function SaleDataSearchAsync(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal bExported As Boolean, ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleDataSearchAsync
        Return MyBase.Channel.SaleDataSearchAsync(dtStartDate, dtEndDate, bExported, supplierID, bWithDetails, siteID, strDealerCode)
    End Function
    
    Public Function ProductCategoryListMarketing(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListMarketing
        Return MyBase.Channel.ProductCategoryListMarketing(strDealerCode)
    End Function
    
    Public Function ProductCategoryListMarketingAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListMarketingAsync
        Return MyBase.Channel.ProductCategoryListMarketingAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Boolean reply is returned unchanged. A failure to reach the service throws instead of
    ''' returning False.
    ''' </summary>
    Public Function InvoiceUpdateMarketingStatus(ByVal dsMarketingData As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.InvoiceUpdateMarketingStatus
        Return MyBase.Channel.InvoiceUpdateMarketingStatus(dsMarketingData, strDealerCode)
    End Function
    
    Public Function InvoiceUpdateMarketingStatusAsync(ByVal dsMarketingData As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.InvoiceUpdateMarketingStatusAsync
        Return MyBase.Channel.InvoiceUpdateMarketingStatusAsync(dsMarketingData, strDealerCode)
    End Function
    
    Public Function EBusinessProcessList(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EBusinessProcessList
        Return MyBase.Channel.EBusinessProcessList(EBusinessProcessID, strDealerCode)
    End Function
    
    Public Function EBusinessProcessListAsync(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EBusinessProcessListAsync
        Return MyBase.Channel.EBusinessProcessListAsync(EBusinessProcessID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The String from the reply can be Nothing if the service sends no value, so callers should
    ''' check before they use it.
    ''' </summary>
    Public Function GetEBusinessProcessStoreCode(ByVal iEBusinessProcessID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.GetEBusinessProcessStoreCode
        Return MyBase.Channel.GetEBusinessProcessStoreCode(iEBusinessProcessID, iSiteID, strDealerCode)
    End Function
    
    Public Function GetEBusinessProcessStoreCodeAsync(ByVal iEBusinessProcessID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.GetEBusinessProcessStoreCodeAsync
        Return MyBase.Channel.GetEBusinessProcessStoreCodeAsync(iEBusinessProcessID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is a plain forward. EBusinessProcessID picks the rows on the service side, and the
    ''' client adds no filtering.
    ''' </summary>
    Public Function EBusinessProcessStoreList(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EBusinessProcessStoreList
        Return MyBase.Channel.EBusinessProcessStoreList(EBusinessProcessID, strDealerCode)
    End Function
    
    Public Function EBusinessProcessStoreListAsync(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EBusinessProcessStoreListAsync
        Return MyBase.Channel.EBusinessProcessStoreListAsync(EBusinessProcessID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the only input, the same as the other type-list lookups in this class.
    ''' </summary>
    Public Function EbusinessScheduleTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EbusinessScheduleTypeList
        Return MyBase.Channel.EbusinessScheduleTypeList(strDealerCode)
    End Function
    
    Public Function EbusinessScheduleTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EbusinessScheduleTypeListAsync
        Return MyBase.Channel.EbusinessScheduleTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' This forwards the same two arguments as EbusinessProcessScheduleTimeList, but as a separate
    ''' operation, so the two results need not share a schema.
    ''' </summary>
    Public Function EbusinessProcessScheduleList(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EbusinessProcessScheduleList
        Return MyBase.Channel.EbusinessProcessScheduleList(iEbusinessProcess, strDealerCode)
    End Function
    
    Public Function EbusinessProcessScheduleListAsync(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EbusinessProcessScheduleListAsync
        Return MyBase.Channel.EbusinessProcessScheduleListAsync(iEbusinessProcess, strDealerCode)
    End Function
    
    Public Function EbusinessProcessScheduleTimeList(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EbusinessProcessScheduleTimeList
        Return MyBase.Channel.EbusinessProcessScheduleTimeList(iEbusinessProcess, strDealerCode)
    End Function
    
    Public Function EbusinessProcessScheduleTimeListAsync(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EbusinessProcessScheduleTimeListAsync
        Return MyBase.Channel.EbusinessProcessScheduleTimeListAsync(iEbusinessProcess, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Save forward: the full DataSet goes out, and a new DataSet comes back from the reply.
    ''' </summary>
    Public Function SaveEBusinessProcess(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveEBusinessProcess
        Return MyBase.Channel.SaveEBusinessProcess(DSChanges, strDealerCode)
    End Function
    
    Public Function SaveEBusinessProcessAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveEBusinessProcessAsync
        Return MyBase.Channel.SaveEBusinessProcessAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ID, the date pair and two further Integers are forwarded in order. FromDate and ToDate are
    ''' sent unchecked, including Date.MinValue if the caller leaves them unset.
    ''' </summary>
    Public Function InsuranceSearch(ByVal ID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal InSuranceStarusID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InsuranceSearch
        Return MyBase.Channel.InsuranceSearch(ID, FromDate, ToDate, InSuranceStarusID, SupplierID, strDealerCode)
    End Function
    
    Public Function InsuranceSearchAsync(ByVal ID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal InSuranceStarusID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InsuranceSearchAsync
        Return MyBase.Channel.InsuranceSearchAsync(ID, FromDate, ToDate, InSuranceStarusID, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iID is sent as given, with no client-side meaning for zero.
    ''' </summary>
    Public Function InsuranceList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InsuranceList
        Return MyBase.Channel.InsuranceList(iID, strDealerCode)
    End Function
    
    Public Function InsuranceListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InsuranceListAsync
        Return MyBase.Channel.InsuranceListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is keyed by SaleOrderID alone plus the dealer code, and the reply DataSet is returned
    ''' as is.
    ''' </summary>
    Public Function InsuranceApplicationPrintSelect(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InsuranceApplicationPrintSelect
        Return MyBase.Channel.InsuranceApplicationPrintSelect(SaleOrderID, strDealerCode)
    End Function
    
    Public Function InsuranceApplicationPrintSelectAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InsuranceApplicationPrintSelectAsync
        Return MyBase.Channel.InsuranceApplicationPrintSelectAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the String reply unchanged. As with the other String-returning operations, Nothing
    ''' is possible if the reply carries no value.
    ''' </summary>
    Public Function GetSupplierProductCode(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.GetSupplierProductCode
        Return MyBase.Channel.GetSupplierProductCode(iProductID, iSupplierID, strDealerCode)
    End Function
    
    Public Function GetSupplierProductCodeAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.GetSupplierProductCodeAsync
        Return MyBase.Channel.GetSupplierProductCodeAsync(iProductID, iSupplierID, strDealerCode)
    End Function
    
    Public Function InsuranceListForConnection(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InsuranceListForConnection
        Return MyBase.Channel.InsuranceListForConnection(iConnectionID, strDealerCode)
    End Function
    
    Public Function InsuranceListForConnectionAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InsuranceListForConnectionAsync
        Return MyBase.Channel.InsuranceListForConnectionAsync(iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Each call sends its own request, and nothing here caches the Integer returned. Calling it
    ''' twice therefore reaches the service twice.
    ''' </summary>
    Public Function InsuranceGenerateAlternateID(ByVal iEBusinessProcessID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.InsuranceGenerateAlternateID
        Return MyBase.Channel.InsuranceGenerateAlternateID(iEBusinessProcessID, strDealerCode)
    End Function
    
    Public Function InsuranceGenerateAlternateIDAsync(ByVal iEBusinessProcessID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.InsuranceGenerateAlternateIDAsync
        Return MyBase.Channel.InsuranceGenerateAlternateIDAsync(iEBusinessProcessID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bEBusinessProcessActive is forwarded as given, and the client applies no active-only
    ''' filtering itself.
    ''' </summary>
    Public Function EbusinessProcessStoreActiveList(ByVal intEBusinessProcessID As Integer, ByVal bEBusinessProcessActive As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EbusinessProcessStoreActiveList
        Return MyBase.Channel.EbusinessProcessStoreActiveList(intEBusinessProcessID, bEBusinessProcessActive, strDealerCode)
    End Function
    
    Public Function EbusinessProcessStoreActiveListAsync(ByVal intEBusinessProcessID As Integer, ByVal bEBusinessProcessActive As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EbusinessProcessStoreActiveListAsync
        Return MyBase.Channel.EbusinessProcessStoreActiveListAsync(intEBusinessProcessID, bEBusinessProcessActive, strDealerCode)
    End Function
    
    Public Function ProofTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofTypeList
        Return MyBase.Channel.ProofTypeList(strDealerCode)
    End Function
    
    Public Function ProofTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofTypeListAsync
        Return MyBase.Channel.ProofTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four Integer filters and the dealer code are forwarded in order. iImageFilterType is passed
    ''' as a raw Integer, with no enum mapping here.
    ''' </summary>
    Public Function ProofList(ByVal iConnectionID As Integer, ByVal iCustomerID As Integer, ByVal iProofID As Integer, ByVal iImageFilterType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofList
        Return MyBase.Channel.ProofList(iConnectionID, iCustomerID, iProofID, iImageFilterType, strDealerCode)
    End Function
    
    Public Function ProofListAsync(ByVal iConnectionID As Integer, ByVal iCustomerID As Integer, ByVal iProofID As Integer, ByVal iImageFilterType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofListAsync
        Return MyBase.Channel.ProofListAsync(iConnectionID, iCustomerID, iProofID, iImageFilterType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the DataSet-returning saves, this returns the Integer from the reply, so the caller
    ''' receives no updated rows.
    ''' </summary>
    Public Function ProofEntrySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ProofEntrySave
        Return MyBase.Channel.ProofEntrySave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProofEntrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ProofEntrySaveAsync
        Return MyBase.Channel.ProofEntrySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean. Any failure at the channel level throws instead of returning
    ''' False.
    ''' </summary>
    Public Function ProofConnectionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProofConnectionSave
        Return MyBase.Channel.ProofConnectionSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProofConnectionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProofConnectionSaveAsync
        Return MyBase.Channel.ProofConnectionSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The three IDs are forwarded in declaration order, and any zeros are sent as ordinary values.
    ''' </summary>
    Public Function ProofCustomerList(ByVal iProofCustomerID As Integer, ByVal iProofID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofCustomerList
        Return MyBase.Channel.ProofCustomerList(iProofCustomerID, iProofID, iCustomerID, strDealerCode)
    End Function
    
    Public Function ProofCustomerListAsync(ByVal iProofCustomerID As Integer, ByVal iProofID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofCustomerListAsync
        Return MyBase.Channel.ProofCustomerListAsync(iProofCustomerID, iProofID, iCustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This has the same shape as ProofCustomerList, but it is keyed on connection instead of
    ''' customer, and it forwards in declaration order.
    ''' </summary>
    Public Function ProofConnectionList(ByVal iProofConnectionID As Integer, ByVal iProofID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofConnectionList
        Return MyBase.Channel.ProofConnectionList(iProofConnectionID, iProofID, iConnectionID, strDealerCode)
    End Function
    
    Public Function ProofConnectionListAsync(ByVal iProofConnectionID As Integer, ByVal iProofID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofConnectionListAsync
        Return MyBase.Channel.ProofConnectionListAsync(iProofConnectionID, iProofID, iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eight arguments, including two Integers after the Boolean, are forwarded in order.
    ''' OnlyConnectionsWithoutProof and NotificationType reach the service unchanged.
    ''' </summary>
    Public Function ProofNotifications(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofNotifications
        Return MyBase.Channel.ProofNotifications(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, NotificationType, EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    Public Function ProofNotificationsAsync(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofNotificationsAsync
        Return MyBase.Channel.ProofNotificationsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, NotificationType, EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This takes the first four filters of ProofNotifications plus the dealer code, and it calls a
    ''' separate operation.
    ''' </summary>
    Public Function ProofNotificationsDetails(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofNotificationsDetails
        Return MyBase.Channel.ProofNotificationsDetails(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, strDealerCode)
    End Function
    
    Public Function ProofNotificationsDetailsAsync(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofNotificationsDetailsAsync
        Return MyBase.Channel.ProofNotificationsDetailsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A lookup list that depends only on the dealer code. Nothing is cached, so each call sends a
    ''' new request.
    ''' </summary>
    Public Function ProofReviewStatusList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofReviewStatusList
        Return MyBase.Channel.ProofReviewStatusList(strDealerCode)
    End Function
    
    Public Function ProofReviewStatusListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofReviewStatusListAsync
        Return MyBase.Channel.ProofReviewStatusListAsync(strDealerCode)
    End Function
    
    Public Function ProofQualityList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofQualityList
        Return MyBase.Channel.ProofQualityList(strDealerCode)
    End Function
    
    Public Function ProofQualityListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofQualityListAsync
        Return MyBase.Channel.ProofQualityListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' This message-object form is hidden from default IntelliSense, the same as the other wrapped
    ''' operations, while it stays public for the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProofReviewPendingList(ByVal request As EmailReaderService.ws.ProofReviewPendingListRequest) As EmailReaderService.ws.ProofReviewPendingListResponse Implements EmailReaderService.ws.wsMainSoap.ProofReviewPendingList
        ' The only channel path for the blocking form of this operation. The flat overload below
        ' reaches it through the interface.
        Return MyBase.Channel.ProofReviewPendingList(request)
    End Function
    
    ''' <summary>
    ''' iProofQualityID comes after strDealerCode, which breaks the dealer-code-last order used by
    ''' almost every other method, so positional calls need care. For example,
    ''' ProofReviewPendingList(3, 7, 1, d1, d2, 2, True, code, 4) sets iChannelID to 2 and
    ''' iProofQualityID to 4.
    ''' </summary>
    Public Function ProofReviewPendingList(ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iReviewStatusID As Integer, ByVal dtSaleFromDate As Date, ByVal dtSaleToDate As Date, ByVal iChannelID As Integer, ByVal bShowOnlyInAdequate As Boolean, ByVal strDealerCode As String, ByVal iProofQualityID As Integer) As Byte()
        ' A new request is built on each call, and each parameter fills the field of the same
        ' name.
        Dim inValue As EmailReaderService.ws.ProofReviewPendingListRequest = New EmailReaderService.ws.ProofReviewPendingListRequest()
        inValue.iSiteID = iSiteID
        inValue.iEmployeeID = iEmployeeID
        inValue.iReviewStatusID = iReviewStatusID
        inValue.dtSaleFromDate = dtSaleFromDate
        inValue.dtSaleToDate = dtSaleToDate
        inValue.iChannelID = iChannelID
        ' The Boolean bShowOnlyInAdequate is copied as given, along with the other filters.
        inValue.bShowOnlyInAdequate = bShowOnlyInAdequate
        inValue.strDealerCode = strDealerCode
        inValue.iProofQualityID = iProofQualityID
        ' The interface cast routes this call to the Implements method above, which sends it over
        ' the channel.
        Dim retVal As EmailReaderService.ws.ProofReviewPendingListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProofReviewPendingList(inValue)
        ' The Byte() result field is returned unchanged, and it is Nothing if the reply leaves it
        ' unset.
        Return retVal.ProofReviewPendingListResult
    End Function
    
    ''' <summary>
    ''' The async entry point for the interface. It is hidden from default IntelliSense like its
    ''' blocking twin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProofReviewPendingListAsync(ByVal request As EmailReaderService.ws.ProofReviewPendingListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProofReviewPendingListResponse) Implements EmailReaderService.ws.wsMainSoap.ProofReviewPendingListAsync
        Return MyBase.Channel.ProofReviewPendingListAsync(request)
    End Function
    
    ''' <summary>
    ''' This returns a Task of the response wrapper, not Byte(), so awaiting callers must read
    ''' ProofReviewPendingListResult themselves. Its parameter order matches the blocking flat
    ''' overload, including iProofQualityID placed last.
    ''' </summary>
    Public Function ProofReviewPendingListAsync(ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iReviewStatusID As Integer, ByVal dtSaleFromDate As Date, ByVal dtSaleToDate As Date, ByVal iChannelID As Integer, ByVal bShowOnlyInAdequate As Boolean, ByVal strDealerCode As String, ByVal iProofQualityID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProofReviewPendingListResponse)
        ' The field-by-field fill must match the blocking overload, or the two entry points would
        ' send different requests for the same arguments.
        Dim inValue As EmailReaderService.ws.ProofReviewPendingListRequest = New EmailReaderService.ws.ProofReviewPendingListRequest()
        inValue.iSiteID = iSiteID
        inValue.iEmployeeID = iEmployeeID
        inValue.iReviewStatusID = iReviewStatusID
        inValue.dtSaleFromDate = dtSaleFromDate
        inValue.dtSaleToDate = dtSaleToDate
        inValue.iChannelID = iChannelID
        inValue.bShowOnlyInAdequate = bShowOnlyInAdequate
        inValue.strDealerCode = strDealerCode
        inValue.iProofQualityID = iProofQualityID
        ' The interface Task is returned directly, so faults show up only when the caller awaits
        ' it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProofReviewPendingListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' dtUpdatedDate and iUpdatedEmployeeID come from the caller and are not stamped here, so the
    ''' service receives whatever Date and ID are passed. bManager is forwarded as given.
    ''' </summary>
    Public Function ProofReviewStatusUpdate(ByVal iConnectionID As Integer, ByVal iProofReviewStatusID As Integer, ByVal iProofQualityID As Integer, ByVal sProofComment As String, ByVal dtUpdatedDate As Date, ByVal iUpdatedEmployeeID As Integer, ByVal bManager As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProofReviewStatusUpdate
        Return MyBase.Channel.ProofReviewStatusUpdate(iConnectionID, iProofReviewStatusID, iProofQualityID, sProofComment, dtUpdatedDate, iUpdatedEmployeeID, bManager, strDealerCode)
    End Function
    
    Public Function ProofReviewStatusUpdateAsync(ByVal iConnectionID As Integer, ByVal iProofReviewStatusID As Integer, ByVal iProofQualityID As Integer, ByVal sProofComment As String, ByVal dtUpdatedDate As Date, ByVal iUpdatedEmployeeID As Integer, ByVal bManager As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProofReviewStatusUpdateAsync
        Return MyBase.Channel.ProofReviewStatusUpdateAsync(iConnectionID, iProofReviewStatusID, iProofQualityID, sProofComment, dtUpdatedDate, iUpdatedEmployeeID, bManager, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Save forward: dsChanges is serialized whole, and the reply becomes a new DataSet distinct
    ''' from it.
    ''' </summary>
    Public Function SaveCreditCheck(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveCreditCheck
        Return MyBase.Channel.SaveCreditCheck(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveCreditCheckAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveCreditCheckAsync
        Return MyBase.Channel.SaveCreditCheckAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CreditCheckID is sent as given, and the DataSet from the reply is returned unchanged.
    ''' </summary>
    Public Function CreditCheckList(ByVal CreditCheckID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CreditCheckList
        Return MyBase.Channel.CreditCheckList(CreditCheckID, strDealerCode)
    End Function
    
    Public Function CreditCheckListAsync(ByVal CreditCheckID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CreditCheckListAsync
        Return MyBase.Channel.CreditCheckListAsync(CreditCheckID, strDealerCode)
    End Function
    
    Public Function CreditCheckStatusList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CreditCheckStatusList
        Return MyBase.Channel.CreditCheckStatusList(strDealerCode)
    End Function
    
    Public Function CreditCheckStatusListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CreditCheckStatusListAsync
        Return MyBase.Channel.CreditCheckStatusListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The String reply goes back unchanged and may be Nothing.
    ''' </summary>
    Public Function GetPropositionID(ByVal iProductID As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.GetPropositionID
        Return MyBase.Channel.GetPropositionID(iProductID, strDealerCode)
    End Function
    
    Public Function GetPropositionIDAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.GetPropositionIDAsync
        Return MyBase.Channel.GetPropositionIDAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as GetPropositionID. It is keyed on iProductID and returns the reply String as
    ''' is.
    ''' </summary>
    Public Function GetDeviceorTariffID(ByVal iProductID As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.GetDeviceorTariffID
        Return MyBase.Channel.GetDeviceorTariffID(iProductID, strDealerCode)
    End Function
    
    Public Function GetDeviceorTariffIDAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.GetDeviceorTariffIDAsync
        Return MyBase.Channel.GetDeviceorTariffIDAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bPrePay and bResolved are Integers, not Booleans, so any Integer value is accepted and
    ''' forwarded. sFilter and sStatementRef go through unescaped.
    ''' </summary>
    Public Function ReconciliationDisputesSearch(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReconciliationDisputesSearch
        ' Ten arguments are forwarded in declaration order, and the DataSet reply is returned
        ' unchanged.
        Return MyBase.Channel.ReconciliationDisputesSearch(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode)
    End Function
    
    Public Function ReconciliationDisputesSearchAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReconciliationDisputesSearchAsync
        Return MyBase.Channel.ReconciliationDisputesSearchAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The request and response message types for this operation are
    ''' ReconciliationDisputesSearchGeneral and ReconciliationDisputesSearchGeneral1, and this form
    ''' is hidden from default IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReconciliationDisputesSearchByteList(ByVal request As EmailReaderService.ws.ReconciliationDisputesSearchGeneral) As EmailReaderService.ws.ReconciliationDisputesSearchGeneral1 Implements EmailReaderService.ws.wsMainSoap.ReconciliationDisputesSearchByteList
        ' The only channel path for this operation, which the flat overload below reaches through
        ' the interface.
        Return MyBase.Channel.ReconciliationDisputesSearchByteList(request)
    End Function
    
    ''' <summary>
    ''' This takes the same ten parameters as ReconciliationDisputesSearch, but it returns Byte()
    ''' from a separate operation instead of a DataSet.
    ''' </summary>
    Public Function ReconciliationDisputesSearchByteList(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As Byte()
        ' A new request object is created on each call, and the ten fields are filled one by one
        ' from the parameters with matching names.
        Dim inValue As EmailReaderService.ws.ReconciliationDisputesSearchGeneral = New EmailReaderService.ws.ReconciliationDisputesSearchGeneral()
        inValue.iServiceprovider = iServiceprovider
        inValue.dtPeriodStartDate = dtPeriodStartDate
        inValue.dtPeriodEndDate = dtPeriodEndDate
        inValue.iSelectedNetworks = iSelectedNetworks
        ' The Integer bPrePay is copied without conversion, and bResolved below is handled the
        ' same way.
        inValue.bPrePay = bPrePay
        inValue.iReconciliationStatusID = iReconciliationStatusID
        inValue.bResolved = bResolved
        inValue.sFilter = sFilter
        inValue.sStatementRef = sStatementRef
        inValue.strDealerCode = strDealerCode
        ' Dispatching through the interface sends the call to the Implements method above, which
        ' in turn reaches the channel.
        Dim retVal As EmailReaderService.ws.ReconciliationDisputesSearchGeneral1 = CType(Me,EmailReaderService.ws.wsMainSoap).ReconciliationDisputesSearchByteList(inValue)
        ' The result field is returned as is, so an unset field reaches the caller as Nothing.
        Return retVal.ReconciliationDisputesSearchGeneralResult
    End Function
End Class
