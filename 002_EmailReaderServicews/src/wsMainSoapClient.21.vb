' Exposes the invoice, distribution and supplier-return operations of the wsMainSoap contract as
' methods on a ClientBase-derived proxy. Each method hands its arguments to the channel that the
' proxy holds and returns whatever the service sends back. Most operations come as a blocking
' method plus an Async twin that returns a Task instead of waiting. Some operations use request
' and response message objects. These are split in two: an interface member that passes the
' message object straight through, and a plain-parameter overload that builds the request, calls
' that member through the interface and unwraps the result field. No method here validates,
' caches, retries or catches anything, so arguments reach the channel as given and failures
' surface from the channel call. Option Strict Off allows implicit narrowing and late binding in
' this file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' The two despatch ID arrays are both Integer() and are passed by position. Swapping
    ''' iDespatchIDs and iAfterDespatchDespatchIDs at a call site still compiles, but each list then
    ''' goes out in the other's slot. The Task is returned without being awaited, so the caller sees
    ''' completion, the Boolean result and any failure only when it awaits.
    ''' </summary>
    Public Function DistributionInvoiceSaveAsync(ByVal iDespatchIDs() As Integer, ByVal iAfterDespatchDespatchIDs() As Integer, ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iCurrencyID As Integer, ByVal iWorkstationID As Integer, ByVal sUserName As String, ByVal bByDispatchDate As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.DistributionInvoiceSaveAsync
        ' MyBase.Channel is the single channel held by ClientBase and used by every method of this
        ' proxy. Once the client is closed or faulted, this call and all the others here fail.
        Return MyBase.Channel.DistributionInvoiceSaveAsync(iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is ByVal, so unlike SupplierReturnUpdateWithTransaction this method never
    ''' reassigns the caller's variable. Read the service's answer only from the returned DataSet.
    ''' </summary>
    Public Function InvoiceSaveWithOutAllocation(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal bSettleFromOutstanding As Boolean, ByVal OriginalSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.InvoiceSaveWithOutAllocation
        Return MyBase.Channel.InvoiceSaveWithOutAllocation(dsChanges, SiteID, EmployeeID, bSettleFromOutstanding, OriginalSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of InvoiceSaveWithOutAllocation with the same six parameters in the same order. A
    ''' change to one signature must be mirrored in the other, or the two calls stop matching the
    ''' contract in the same way.
    ''' </summary>
    Public Function InvoiceSaveWithOutAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal bSettleFromOutstanding As Boolean, ByVal OriginalSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.InvoiceSaveWithOutAllocationAsync
        Return MyBase.Channel.InvoiceSaveWithOutAllocationAsync(dsChanges, SiteID, EmployeeID, bSettleFromOutstanding, OriginalSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' FromDate and ToDate are Date values, which cannot be null. A caller that passes Nothing
    ''' sends 1 January 0001 rather than an absent bound. iInvoiceStatusID and ChannelID are both
    ''' Integer and can be swapped without a compile error.
    ''' </summary>
    Public Function SearchPendingInvoice(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SearchPendingInvoice
        Return MyBase.Channel.SearchPendingInvoice(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task(Of DataSet) as is. Awaiting it yields the same DataSet that
    ''' SearchPendingInvoice returns directly.
    ''' </summary>
    Public Function SearchPendingInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SearchPendingInvoiceAsync
        Return MyBase.Channel.SearchPendingInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds bInvoiceAfterDespatch and bPrinted after LogedInEmployeeID. Because both are Boolean,
    ''' passing them in the wrong order compiles and silently swaps the two filters, for example
    ''' sending True, False as printed = False.
    ''' </summary>
    Public Function SearchPrintPendingInvoice(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal bInvoiceAfterDespatch As Boolean, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SearchPrintPendingInvoice
        Return MyBase.Channel.SearchPrintPendingInvoice(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, bInvoiceAfterDespatch, bPrinted, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of SearchPrintPendingInvoice. The ten arguments keep the same positional order as
    ''' the blocking version.
    ''' </summary>
    Public Function SearchPrintPendingInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal bInvoiceAfterDespatch As Boolean, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SearchPrintPendingInvoiceAsync
        Return MyBase.Channel.SearchPrintPendingInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, bInvoiceAfterDespatch, bPrinted, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The narrowest of the invoice searches here: reference, customer, date range, channel and
    ''' dealer code, with no status or employee filter.
    ''' </summary>
    Public Function SearchInvoice(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SearchInvoice
        Return MyBase.Channel.SearchInvoice(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of SearchInvoice, with the same six arguments in the same order.
    ''' </summary>
    Public Function SearchInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SearchInvoiceAsync
        Return MyBase.Channel.SearchInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strDealerCode sits eighth here, between SOref and strSaleNote, so three String parameters
    ''' run back to back. A call written in the order used by SearchInvoiceWithOrderRef, where
    ''' strDealerCode comes last, still compiles but sends the dealer code as the sale note. Named
    ''' arguments avoid this.
    ''' </summary>
    Public Function SearchInvoicewithSaleNote(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal strDealerCode As String, ByVal strSaleNote As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String) As System.Data.DataSet Implements wsMainSoap.SearchInvoicewithSaleNote
        Return MyBase.Channel.SearchInvoicewithSaleNote(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, strDealerCode, strSaleNote, EmployeeID, DespatchReference)
    End Function
    
    ''' <summary>
    ''' Task twin of SearchInvoicewithSaleNote. It keeps the same unusual position of strDealerCode.
    ''' </summary>
    Public Function SearchInvoicewithSaleNoteAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal strDealerCode As String, ByVal strSaleNote As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SearchInvoicewithSaleNoteAsync
        Return MyBase.Channel.SearchInvoicewithSaleNoteAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, strDealerCode, strSaleNote, EmployeeID, DespatchReference)
    End Function
    
    ''' <summary>
    ''' Takes the same filters as SearchInvoicewithSaleNote minus strSaleNote, but EmployeeID and
    ''' DespatchReference come before strDealerCode. Moving a call from one method to the other
    ''' needs the trailing arguments reordered, not just the sale note removed.
    ''' </summary>
    Public Function SearchInvoiceWithOrderRef(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SearchInvoiceWithOrderRef
        Return MyBase.Channel.SearchInvoiceWithOrderRef(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of SearchInvoiceWithOrderRef, with strDealerCode last as in the blocking version.
    ''' </summary>
    Public Function SearchInvoiceWithOrderRefAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SearchInvoiceWithOrderRefAsync
        Return MyBase.Channel.SearchInvoiceWithOrderRefAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-level overload from default IntelliSense
    ''' listings, steering callers toward the plain-parameter overload below. It stays public and
    ''' callable.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingInvoiceCreditNotePrintForManager(ByVal request As EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerRequest) As EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerResponse Implements EmailReaderService.ws.wsMainSoap.PendingInvoiceCreditNotePrintForManager
        ' Passes the request message through untouched. The response object carries the result in
        ' PendingInvoiceCreditNotePrintForManagerResult, which the plain overload below unwraps.
        Return MyBase.Channel.PendingInvoiceCreditNotePrintForManager(request)
    End Function
    
    ''' <summary>
    ''' Sends InvoiceTypeID in seventh position. The Complete variant further down sends
    ''' InvoiceStatusID there instead; both are Integer, so calling the wrong method with the same
    ''' arguments compiles. Only the Byte() result is returned, not the response object.
    ''' </summary>
    Public Function PendingInvoiceCreditNotePrintForManager(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String) As Byte()
        ' A new request object is built on each call, so no request state carries over between
        ' calls.
        Dim inValue As EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerRequest = New EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerRequest()
        ' Each parameter is copied onto the request property of the same name, one line per field.
        ' A field added to the contract needs a matching line here and in the Async overload, or
        ' it is never set.
        inValue.InvoiceRef = InvoiceRef
        inValue.SaleOrderRef = SaleOrderRef
        inValue.CustomerName = CustomerName
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.EmployeeID = EmployeeID
        inValue.InvoiceTypeID = InvoiceTypeID
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap binds the call to the interface member, which is the
        ' request-taking Implements method above. That method reaches the channel, so this
        ' overload never touches the channel directly.
        Dim retVal As EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingInvoiceCreditNotePrintForManager(inValue)
        ' The byte array is returned exactly as the response holds it and is not interpreted here.
        ' If that field is Nothing, Nothing is returned.
        Return retVal.PendingInvoiceCreditNotePrintForManagerResult
    End Function
    
    ''' <summary>
    ''' Message-level Task overload, hidden from default IntelliSense like its blocking counterpart.
    ''' It forwards the request object without changing it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingInvoiceCreditNotePrintForManagerAsync(ByVal request As EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerResponse) Implements EmailReaderService.ws.wsMainSoap.PendingInvoiceCreditNotePrintForManagerAsync
        Return MyBase.Channel.PendingInvoiceCreditNotePrintForManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this returns a Task of the whole response rather than the
    ''' bytes. After awaiting, the caller must read PendingInvoiceCreditNotePrintForManagerResult
    ''' itself.
    ''' </summary>
    Public Function PendingInvoiceCreditNotePrintForManagerAsync(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerResponse)
        Dim inValue As EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerRequest = New EmailReaderService.ws.PendingInvoiceCreditNotePrintForManagerRequest()
        inValue.InvoiceRef = InvoiceRef
        inValue.SaleOrderRef = SaleOrderRef
        inValue.CustomerName = CustomerName
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.EmployeeID = EmployeeID
        inValue.InvoiceTypeID = InvoiceTypeID
        inValue.strDealerCode = strDealerCode
        ' Routes through the interface to the Task-returning Implements member and hands that Task
        ' back without awaiting it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingInvoiceCreditNotePrintForManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level overload for the Complete operation, hidden from default IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingInvoiceCreditNoteCompleteForManager(ByVal request As EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerRequest) As EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerResponse Implements EmailReaderService.ws.wsMainSoap.PendingInvoiceCreditNoteCompleteForManager
        ' Forwards the request unchanged. The reply's
        ' PendingInvoiceCreditNoteCompleteForManagerResult holds the bytes that the plain overload
        ' returns.
        Return MyBase.Channel.PendingInvoiceCreditNoteCompleteForManager(request)
    End Function
    
    ''' <summary>
    ''' Same shape as PendingInvoiceCreditNotePrintForManager except that the seventh argument is
    ''' copied to InvoiceStatusID, not InvoiceTypeID. For example, passing 2 sets a status filter
    ''' here but a type filter there.
    ''' </summary>
    Public Function PendingInvoiceCreditNoteCompleteForManager(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceStatusID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerRequest = New EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerRequest()
        inValue.InvoiceRef = InvoiceRef
        inValue.SaleOrderRef = SaleOrderRef
        inValue.CustomerName = CustomerName
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.EmployeeID = EmployeeID
        inValue.InvoiceStatusID = InvoiceStatusID
        inValue.strDealerCode = strDealerCode
        ' The interface cast sends the call through the Implements member above rather than this
        ' same overload. Overload resolution by argument type keeps it from recursing.
        Dim retVal As EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerResponse = CType(Me,EmailReaderService.ws.wsMainSoap).PendingInvoiceCreditNoteCompleteForManager(inValue)
        ' Returns only the byte result. The rest of the response object is discarded.
        Return retVal.PendingInvoiceCreditNoteCompleteForManagerResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PendingInvoiceCreditNoteCompleteForManagerAsync(ByVal request As EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerResponse) Implements EmailReaderService.ws.wsMainSoap.PendingInvoiceCreditNoteCompleteForManagerAsync
        Return MyBase.Channel.PendingInvoiceCreditNoteCompleteForManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the full response. The caller unwraps
    ''' PendingInvoiceCreditNoteCompleteForManagerResult after awaiting.
    ''' </summary>
    Public Function PendingInvoiceCreditNoteCompleteForManagerAsync(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerResponse)
        Dim inValue As EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerRequest = New EmailReaderService.ws.PendingInvoiceCreditNoteCompleteForManagerRequest()
        inValue.InvoiceRef = InvoiceRef
        inValue.SaleOrderRef = SaleOrderRef
        inValue.CustomerName = CustomerName
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.EmployeeID = EmployeeID
        inValue.InvoiceStatusID = InvoiceStatusID
        inValue.strDealerCode = strDealerCode
        ' Routes through the interface member so the request reaches the channel's Task operation,
        ' and returns that Task unawaited.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PendingInvoiceCreditNoteCompleteForManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level overload for the pending-list bytes. InvoicePendingListByteRequest and
    ''' InvoicePrintPendingListByteRequest are separate types, so one cannot be passed for the
    ''' other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InvoicePendingListByte(ByVal request As EmailReaderService.ws.InvoicePendingListByteRequest) As EmailReaderService.ws.InvoicePendingListByteResponse Implements EmailReaderService.ws.wsMainSoap.InvoicePendingListByte
        Return MyBase.Channel.InvoicePendingListByte(request)
    End Function
    
    ''' <summary>
    ''' Takes only the employee ID and dealer code, builds the request and returns just the byte
    ''' array from the response.
    ''' </summary>
    Public Function InvoicePendingListByte(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InvoicePendingListByteRequest = New EmailReaderService.ws.InvoicePendingListByteRequest()
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        ' The call goes through the interface-typed reference so it binds to the request-taking
        ' Implements member.
        Dim retVal As EmailReaderService.ws.InvoicePendingListByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InvoicePendingListByte(inValue)
        Return retVal.InvoicePendingListByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InvoicePendingListByteAsync(ByVal request As EmailReaderService.ws.InvoicePendingListByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InvoicePendingListByteResponse) Implements EmailReaderService.ws.wsMainSoap.InvoicePendingListByteAsync
        Return MyBase.Channel.InvoicePendingListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the whole response, not the bytes. Read InvoicePendingListByteResult after
    ''' awaiting.
    ''' </summary>
    Public Function InvoicePendingListByteAsync(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InvoicePendingListByteResponse)
        Dim inValue As EmailReaderService.ws.InvoicePendingListByteRequest = New EmailReaderService.ws.InvoicePendingListByteRequest()
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InvoicePendingListByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level overload for the print-pending list, forwarded to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InvoicePrintPendingListByte(ByVal request As EmailReaderService.ws.InvoicePrintPendingListByteRequest) As EmailReaderService.ws.InvoicePrintPendingListByteResponse Implements EmailReaderService.ws.wsMainSoap.InvoicePrintPendingListByte
        Return MyBase.Channel.InvoicePrintPendingListByte(request)
    End Function
    
    ''' <summary>
    ''' Same two inputs as InvoicePendingListByte but a different operation and request type.
    ''' Swapping the method name changes which list the service returns while the call still
    ''' compiles.
    ''' </summary>
    Public Function InvoicePrintPendingListByte(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InvoicePrintPendingListByteRequest = New EmailReaderService.ws.InvoicePrintPendingListByteRequest()
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Binds through the interface so the request object reaches the Implements member and from
        ' there the channel.
        Dim retVal As EmailReaderService.ws.InvoicePrintPendingListByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InvoicePrintPendingListByte(inValue)
        Return retVal.InvoicePrintPendingListByteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InvoicePrintPendingListByteAsync(ByVal request As EmailReaderService.ws.InvoicePrintPendingListByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InvoicePrintPendingListByteResponse) Implements EmailReaderService.ws.wsMainSoap.InvoicePrintPendingListByteAsync
        Return MyBase.Channel.InvoicePrintPendingListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form returning the full response. The caller unwraps InvoicePrintPendingListByteResult
    ''' itself.
    ''' </summary>
    Public Function InvoicePrintPendingListByteAsync(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InvoicePrintPendingListByteResponse)
        Dim inValue As EmailReaderService.ws.InvoicePrintPendingListByteRequest = New EmailReaderService.ws.InvoicePrintPendingListByteRequest()
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InvoicePrintPendingListByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Status update driven by a DataSet of changes plus one bPrinted flag. The related methods
    ''' below take an array of invoice IDs or a single ID with an explicit status instead.
    ''' </summary>
    Public Function UpdateInvoiceStatusID(ByVal dsChanges As System.Data.DataSet, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.UpdateInvoiceStatusID
        Return MyBase.Channel.UpdateInvoiceStatusID(dsChanges, bPrinted, strDealerCode)
    End Function
    
    Public Function UpdateInvoiceStatusIDAsync(ByVal dsChanges As System.Data.DataSet, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.UpdateInvoiceStatusIDAsync
        Return MyBase.Channel.UpdateInvoiceStatusIDAsync(dsChanges, bPrinted, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Applies one bPrinted value to every ID in iInvoiceIds. The array is forwarded as given, with
    ''' no check for duplicates or emptiness here.
    ''' </summary>
    Public Function UpdateInvoicePrintedStatus(ByVal iInvoiceIds() As Integer, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.UpdateInvoicePrintedStatus
        Return MyBase.Channel.UpdateInvoicePrintedStatus(iInvoiceIds, bPrinted, strDealerCode)
    End Function
    
    Public Function UpdateInvoicePrintedStatusAsync(ByVal iInvoiceIds() As Integer, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.UpdateInvoicePrintedStatusAsync
        Return MyBase.Channel.UpdateInvoicePrintedStatusAsync(iInvoiceIds, bPrinted, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iInvoiceId and iInvoiceStatusID are both Integer. A call such as (3, 42) where (42, 3) was
    ''' meant compiles and targets invoice 3 with status 42.
    ''' </summary>
    Public Function UpdateInvoiceStatusID_2(ByVal iInvoiceId As Integer, ByVal iInvoiceStatusID As Integer, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.UpdateInvoiceStatusID_2
        Return MyBase.Channel.UpdateInvoiceStatusID_2(iInvoiceId, iInvoiceStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of UpdateInvoiceStatusID_2, with the same argument order and the same risk of
    ''' swapping the two Integers.
    ''' </summary>
    Public Function UpdateInvoiceStatusID_2Async(ByVal iInvoiceId As Integer, ByVal iInvoiceStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.UpdateInvoiceStatusID_2Async
        Return MyBase.Channel.UpdateInvoiceStatusID_2Async(iInvoiceId, iInvoiceStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns only a Boolean. CreateInvoicesAndPrintForSaleOrder takes the identical four
    ''' arguments but returns a DataSet, so switching between them changes only the operation and
    ''' the result type.
    ''' </summary>
    Public Function CreateInvoicesForSaleOrder(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.CreateInvoicesForSaleOrder
        Return MyBase.Channel.CreateInvoicesForSaleOrder(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode)
    End Function
    
    Public Function CreateInvoicesForSaleOrderAsync(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.CreateInvoicesForSaleOrderAsync
        Return MyBase.Channel.CreateInvoicesForSaleOrderAsync(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same inputs as CreateInvoicesForSaleOrder. The DataSet it returns is the only way this proxy
    ''' hands back anything beyond success or failure for this request.
    ''' </summary>
    Public Function CreateInvoicesAndPrintForSaleOrder(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CreateInvoicesAndPrintForSaleOrder
        Return MyBase.Channel.CreateInvoicesAndPrintForSaleOrder(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode)
    End Function
    
    Public Function CreateInvoicesAndPrintForSaleOrderAsync(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CreateInvoicesAndPrintForSaleOrderAsync
        Return MyBase.Channel.CreateInvoicesAndPrintForSaleOrderAsync(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Date range plus dealer code only. Both bounds are non-nullable Date values, so an omitted
    ''' date is sent as 1 January 0001.
    ''' </summary>
    Public Function InvoiceReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.InvoiceReport
        Return MyBase.Channel.InvoiceReport(FromDate, ToDate, strDealerCode)
    End Function
    
    Public Function InvoiceReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.InvoiceReportAsync
        Return MyBase.Channel.InvoiceReportAsync(FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three Integer IDs in a row: the invoice, then EmployeeID, then UpdatedEmployeeID. Reversing
    ''' the last two compiles and sends the change in the opposite direction.
    ''' </summary>
    Public Function ChangeSaleEmployeeInInvoice(ByVal InvoiceID As Integer, ByVal EmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.ChangeSaleEmployeeInInvoice
        Return MyBase.Channel.ChangeSaleEmployeeInInvoice(InvoiceID, EmployeeID, UpdatedEmployeeID, strDealerCode)
    End Function
    
    Public Function ChangeSaleEmployeeInInvoiceAsync(ByVal InvoiceID As Integer, ByVal EmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.ChangeSaleEmployeeInInvoiceAsync
        Return MyBase.Channel.ChangeSaleEmployeeInInvoiceAsync(InvoiceID, EmployeeID, UpdatedEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' InvoiceID and SaleOrderID are both sent alongside the new date. They sit on either side of
    ''' InvoiceDate, so the Date in the middle keeps them from being swapped by accident.
    ''' </summary>
    Public Function InvoiceDateUpdate(ByVal InvoiceID As Integer, ByVal InvoiceDate As Date, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.InvoiceDateUpdate
        Return MyBase.Channel.InvoiceDateUpdate(InvoiceID, InvoiceDate, SaleOrderID, strDealerCode)
    End Function
    
    Public Function InvoiceDateUpdateAsync(ByVal InvoiceID As Integer, ByVal InvoiceDate As Date, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.InvoiceDateUpdateAsync
        Return MyBase.Channel.InvoiceDateUpdateAsync(InvoiceID, InvoiceDate, SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SupplierReturnStatusID is Short, limited to -32768 through 32767. A caller holding a larger
    ''' Integer must narrow it before this call.
    ''' </summary>
    Public Function SupplierReturnStatusList(ByVal SupplierReturnStatusID As Short, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnStatusList
        Return MyBase.Channel.SupplierReturnStatusList(SupplierReturnStatusID, strDealerCode)
    End Function
    
    Public Function SupplierReturnStatusListAsync(ByVal SupplierReturnStatusID As Short, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnStatusListAsync
        Return MyBase.Channel.SupplierReturnStatusListAsync(SupplierReturnStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level overload for the supplier-return lookup list, hidden from default
    ''' IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierReturnLookupList(ByVal request As EmailReaderService.ws.SupplierReturnLookupListRequest) As EmailReaderService.ws.SupplierReturnLookupListResponse Implements EmailReaderService.ws.wsMainSoap.SupplierReturnLookupList
        ' Forwards the request, including its cCalritroAuthentication member, without reading any
        ' of it.
        Return MyBase.Channel.SupplierReturnLookupList(request)
    End Function
    
    ''' <summary>
    ''' The cCalritroAuthentication object is placed in the request exactly as given. Nothing is
    ''' not replaced or rejected here and reaches the service as sent.
    ''' </summary>
    Public Function SupplierReturnLookupList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String) As Byte()
        ' A fresh request is created per call, and its three fields are filled from the parameters
        ' in the lines that follow.
        Dim inValue As EmailReaderService.ws.SupplierReturnLookupListRequest = New EmailReaderService.ws.SupplierReturnLookupListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.LoggedInSiteID = LoggedInSiteID
        inValue.strDealerCode = strDealerCode
        ' Binds through the wsMainSoap interface to the request-taking Implements member, which
        ' calls the channel.
        Dim retVal As EmailReaderService.ws.SupplierReturnLookupListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SupplierReturnLookupList(inValue)
        ' Returns only SupplierReturnLookupListResult. Any other content of the response object is
        ' dropped.
        Return retVal.SupplierReturnLookupListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierReturnLookupListAsync(ByVal request As EmailReaderService.ws.SupplierReturnLookupListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierReturnLookupListResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnLookupListAsync
        Return MyBase.Channel.SupplierReturnLookupListAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same three-field request as the blocking overload but returns a Task of the whole
    ''' response. The caller unwraps SupplierReturnLookupListResult after awaiting.
    ''' </summary>
    Public Function SupplierReturnLookupListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierReturnLookupListResponse)
        Dim inValue As EmailReaderService.ws.SupplierReturnLookupListRequest = New EmailReaderService.ws.SupplierReturnLookupListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.LoggedInSiteID = LoggedInSiteID
        inValue.strDealerCode = strDealerCode
        ' Hands back the Task from the interface member without awaiting it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SupplierReturnLookupListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Looks up by a single Integer TrackableItem. SupplierReturnNonTrackableItem below identifies
    ''' items by SiteID and ProductID instead.
    ''' </summary>
    Public Function SupplierReturnTrackableItem(ByVal TrackableItem As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnTrackableItem
        Return MyBase.Channel.SupplierReturnTrackableItem(TrackableItem, strDealerCode)
    End Function
    
    Public Function SupplierReturnTrackableItemAsync(ByVal TrackableItem As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnTrackableItemAsync
        Return MyBase.Channel.SupplierReturnTrackableItemAsync(TrackableItem, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SiteID and ProductID are both Integer. Swapping them compiles and queries the wrong product
    ''' at the wrong site.
    ''' </summary>
    Public Function SupplierReturnNonTrackableItem(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnNonTrackableItem
        Return MyBase.Channel.SupplierReturnNonTrackableItem(SiteID, ProductID, strDealerCode)
    End Function
    
    Public Function SupplierReturnNonTrackableItemAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnNonTrackableItemAsync
        Return MyBase.Channel.SupplierReturnNonTrackableItemAsync(SiteID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ToDate is the third argument and FromDate the eleventh, the reverse of the usual order. A
    ''' call that passes a range start where ToDate belongs sends it as the end date, and nothing
    ''' here checks that FromDate precedes ToDate.
    ''' </summary>
    Public Function SupplierCreditNoteNotifications(ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal ToDate As Date, ByVal Refferencce As String, ByVal ProductName As String, ByVal TrackableNumber As String, ByVal iSupCreditStatus As Integer, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierCreditNoteNotifications
        Return MyBase.Channel.SupplierCreditNoteNotifications(SiteID, SupplierID, ToDate, Refferencce, ProductName, TrackableNumber, iSupCreditStatus, NotificationType, EmployeeID, ApplicationID, FromDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin that keeps the same ToDate-then-FromDate positions. Any reordering must be made in
    ''' both methods together.
    ''' </summary>
    Public Function SupplierCreditNoteNotificationsAsync(ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal ToDate As Date, ByVal Refferencce As String, ByVal ProductName As String, ByVal TrackableNumber As String, ByVal iSupCreditStatus As Integer, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierCreditNoteNotificationsAsync
        Return MyBase.Channel.SupplierCreditNoteNotificationsAsync(SiteID, SupplierID, ToDate, Refferencce, ProductName, TrackableNumber, iSupCreditStatus, NotificationType, EmployeeID, ApplicationID, FromDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes an Integer reason ID, unlike SupplierReturnStatusList, which takes a Short status ID.
    ''' </summary>
    Public Function SupplierReturnReasonList(ByVal SupplierReturnReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnReasonList
        Return MyBase.Channel.SupplierReturnReasonList(SupplierReturnReasonID, strDealerCode)
    End Function
    
    Public Function SupplierReturnReasonListAsync(ByVal SupplierReturnReasonID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnReasonListAsync
        Return MyBase.Channel.SupplierReturnReasonListAsync(SupplierReturnReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Thirteen positional arguments. RALevelID is Short, and DateFrom and DateTo appear in the
    ''' usual start-then-end order here, unlike SupplierCreditNoteNotifications.
    ''' </summary>
    Public Function SupplierReturnSearch(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SupAuthorizationCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnSearch
        Return MyBase.Channel.SupplierReturnSearch(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, DateFrom, DateTo, SupAuthorizationCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of SupplierReturnSearch. Its thirteen parameters must stay aligned with the
    ''' blocking version.
    ''' </summary>
    Public Function SupplierReturnSearchAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SupAuthorizationCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnSearchAsync
        Return MyBase.Channel.SupplierReturnSearchAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, DateFrom, DateTo, SupAuthorizationCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Replaces the trackable and RA filters of SupplierReturnSearch with a single Product string
    ''' and a Fromdate/ToDate range.
    ''' </summary>
    Public Function SupplierReturnAdvancedSearch(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnAdvancedSearch
        Return MyBase.Channel.SupplierReturnAdvancedSearch(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, Product, Fromdate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of SupplierReturnAdvancedSearch, with the same nine arguments in order.
    ''' </summary>
    Public Function SupplierReturnAdvancedSearchAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnAdvancedSearchAsync
        Return MyBase.Channel.SupplierReturnAdvancedSearchAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, Product, Fromdate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches by SupplierReturnID and dealer code and returns the DataSet from the service.
    ''' </summary>
    Public Function SupplierReturnSelect(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnSelect
        Return MyBase.Channel.SupplierReturnSelect(SupplierReturnID, strDealerCode)
    End Function
    
    Public Function SupplierReturnSelectAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnSelectAsync
        Return MyBase.Channel.SupplierReturnSelectAsync(SupplierReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is ByVal, so the caller's variable is not reassigned. Use the returned DataSet for
    ''' the service's result.
    ''' </summary>
    Public Function SupplierReturnUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SupplierReturnUpdate
        Return MyBase.Channel.SupplierReturnUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function SupplierReturnUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnUpdateAsync
        Return MyBase.Channel.SupplierReturnUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level overload whose response carries dsChanges and bItemError back alongside the
    ''' main result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierReturnUpdateWithTransaction(ByVal request As EmailReaderService.ws.SupplierReturnUpdateWithTransactionRequest) As EmailReaderService.ws.SupplierReturnUpdateWithTransactionResponse Implements EmailReaderService.ws.wsMainSoap.SupplierReturnUpdateWithTransaction
        Return MyBase.Channel.SupplierReturnUpdateWithTransaction(request)
    End Function
    
    ''' <summary>
    ''' dsChanges and bItemError are ByRef and are round-tripped. Their current values go out in the
    ''' request, and after the call both caller variables are replaced with the response's values.
    ''' For example, passing bItemError = False can come back True. The returned DataSet is a third,
    ''' separate value from the response.
    ''' </summary>
    Public Function SupplierReturnUpdateWithTransaction(ByRef dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByRef bItemError As Boolean) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SupplierReturnUpdateWithTransactionRequest = New EmailReaderService.ws.SupplierReturnUpdateWithTransactionRequest()
        inValue.dsChanges = dsChanges
        inValue.strDealerCode = strDealerCode
        ' The incoming bItemError is sent as well, so a stale True from an earlier call goes out
        ' unless the caller resets it.
        inValue.bItemError = bItemError
        ' Binds through the interface to the request-taking Implements member, which reaches the
        ' channel.
        Dim retVal As EmailReaderService.ws.SupplierReturnUpdateWithTransactionResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SupplierReturnUpdateWithTransaction(inValue)
        ' The write-back happens only after the call returns. If the channel call throws, these
        ' assignments never run and the caller's dsChanges and bItemError keep their original
        ' values.
        dsChanges = retVal.dsChanges
        bItemError = retVal.bItemError
        Return retVal.SupplierReturnUpdateWithTransactionResult
    End Function
    
    ''' <summary>
    ''' There is no ByRef on a Task, so after awaiting, the caller must take dsChanges and
    ''' bItemError from the response object along with SupplierReturnUpdateWithTransactionResult.
    ''' </summary>
    Public Function SupplierReturnUpdateWithTransactionAsync(ByVal request As EmailReaderService.ws.SupplierReturnUpdateWithTransactionRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierReturnUpdateWithTransactionResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnUpdateWithTransactionAsync
        Return MyBase.Channel.SupplierReturnUpdateWithTransactionAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level byte-array form of the transactional update. Its response carries
    ''' dsByteChanges and bItemError back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SupplierReturnUpdateWithTransactionByte(ByVal request As EmailReaderService.ws.SupplierReturnUpdateWithTransactionByteRequest) As EmailReaderService.ws.SupplierReturnUpdateWithTransactionByteResponse Implements EmailReaderService.ws.wsMainSoap.SupplierReturnUpdateWithTransactionByte
        Return MyBase.Channel.SupplierReturnUpdateWithTransactionByte(request)
    End Function
    
    ''' <summary>
    ''' Same round-trip as SupplierReturnUpdateWithTransaction, but with a Byte() in place of the
    ''' DataSet. The caller's dsByteChanges and bItemError are overwritten from the response after a
    ''' successful call.
    ''' </summary>
    Public Function SupplierReturnUpdateWithTransactionByte(ByRef dsByteChanges As Byte(), ByVal strDealerCode As String, ByRef bItemError As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SupplierReturnUpdateWithTransactionByteRequest = New EmailReaderService.ws.SupplierReturnUpdateWithTransactionByteRequest()
        inValue.dsByteChanges = dsByteChanges
        inValue.strDealerCode = strDealerCode
        inValue.bItemError = bItemError
        Dim retVal As EmailReaderService.ws.SupplierReturnUpdateWithTransactionByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SupplierReturnUpdateWithTransactionByte(inValue)
        ' These assignments follow the call, so a failing call leaves the caller's byte array and
        ' flag untouched.
        dsByteChanges = retVal.dsByteChanges
        bItemError = retVal.bItemError
        Return retVal.SupplierReturnUpdateWithTransactionByteResult
    End Function
    
    ''' <summary>
    ''' The Task form hands back the whole response. dsByteChanges and bItemError must be read from
    ''' it after awaiting.
    ''' </summary>
    Public Function SupplierReturnUpdateWithTransactionByteAsync(ByVal request As EmailReaderService.ws.SupplierReturnUpdateWithTransactionByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SupplierReturnUpdateWithTransactionByteResponse) Implements EmailReaderService.ws.wsMainSoap.SupplierReturnUpdateWithTransactionByteAsync
        Return MyBase.Channel.SupplierReturnUpdateWithTransactionByteAsync(request)
    End Function
    
    ''' <summary>
    ''' LocationID comes last, after strDealerCode, unlike most methods here where the dealer code
    ''' ends the list. bReturnedProductsOnly is the only Boolean.
    ''' </summary>
    Public Function SupplierReturnDetailProductSearch(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer) As System.Data.DataSet Implements wsMainSoap.SupplierReturnDetailProductSearch
        Return MyBase.Channel.SupplierReturnDetailProductSearch(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID)
    End Function
    
    ''' <summary>
    ''' Task twin of SupplierReturnDetailProductSearch. It keeps LocationID as the twelfth argument
    ''' after strDealerCode.
    ''' </summary>
    Public Function SupplierReturnDetailProductSearchAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SupplierReturnDetailProductSearchAsync
        Return MyBase.Channel.SupplierReturnDetailProductSearchAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID)
    End Function
End Class
