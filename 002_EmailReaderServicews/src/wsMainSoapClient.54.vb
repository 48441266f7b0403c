' Gives the email reader service typed calls to the remote wsMainSoap operations by forwarding
' each one over the channel that the WCF ClientBase holds for this instance. Most members are
' one-line pass-throughs in synchronous and Task-returning pairs: arguments go out unchanged, and
' the service's DataSet, Boolean or Object reply comes straight back. Nothing here catches
' exceptions, so service faults and communication errors reach the caller as thrown. A second
' group uses request and response wrapper objects. In that group a member with an Advanced
' editor-browsable attribute implements the interface operation and sends the wrapper, while a
' public overload takes plain parameters, fills a fresh wrapper and calls through the interface.
' All calls on one instance share the same channel, so its open, faulted or closed state governs
' every method below.
Option Strict On
Option Explicit On

Imports System


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' The channel's Task is returned without being awaited, so this method only starts the
    ''' exchange. The DataSet reply, and any failure of the call, reach the caller through that
    ''' Task. Every Async pass-through in this class returns its Task the same way.
    ''' </summary>
    Public Function GetCustomerMandatoryFieldsFromLeadAsync(ByVal LeadID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetCustomerMandatoryFieldsFromLeadAsync
        ' LeadID and strDealerCode are forwarded as given. No range, empty or Nothing check
        ' happens on this side; whatever the caller passes is what the service receives.
        Return MyBase.Channel.GetCustomerMandatoryFieldsFromLeadAsync(LeadID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ds is serialized into the outgoing message, and the returned DataSet is built from the
    ''' reply. Anything the service changes therefore shows up only in the return value, not in the
    ''' ds object the caller still holds.
    ''' </summary>
    Public Function LeadMandatoryFieldUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadMandatoryFieldUpdate
        Return MyBase.Channel.LeadMandatoryFieldUpdate(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the Task form of LeadMandatoryFieldUpdate. It has the same arguments and the same
    ''' reply type, only wrapped in a Task.
    ''' </summary>
    Public Function LeadMandatoryFieldUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadMandatoryFieldUpdateAsync
        Return MyBase.Channel.LeadMandatoryFieldUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The synchronous form blocks the calling thread until the service replies or the channel
    ''' gives up. The Async twin below is the non-blocking alternative for the same operation.
    ''' </summary>
    Public Function RegionList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RegionList
        Return MyBase.Channel.RegionList(iID, strDealerCode)
    End Function
    
    Public Function RegionListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RegionListAsync
        Return MyBase.Channel.RegionListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The service's answer is returned as a plain Boolean. A False reply comes back as False with
    ''' no exception, so callers must test the value themselves to tell that the save did not
    ''' succeed.
    ''' </summary>
    Public Function RegionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.RegionSave
        Return MyBase.Channel.RegionSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This has the same Boolean contract as RegionSave, delivered through a Task(Of Boolean).
    ''' </summary>
    Public Function RegionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.RegionSaveAsync
        Return MyBase.Channel.RegionSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The only input is the dealer code, which is forwarded unchanged.
    ''' </summary>
    Public Function CurrencyList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CurrencyList
        Return MyBase.Channel.CurrencyList(strDealerCode)
    End Function
    
    Public Function CurrencyListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CurrencyListAsync
        Return MyBase.Channel.CurrencyListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike RegionSave, this save hands back a DataSet rather than a Boolean. Callers read the
    ''' outcome from the returned set's contents.
    ''' </summary>
    Public Function CurrencySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CurrencySave
        Return MyBase.Channel.CurrencySave(dsChanges, strDealerCode)
    End Function
    
    Public Function CurrencySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CurrencySaveAsync
        Return MyBase.Channel.CurrencySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This member implements the interface's CurrencyRatelist in wrapper shape: one
    ''' CurrencyRatelist01 goes out and one CurrencyRatelist011 comes back. The Advanced
    ''' editor-browsable attribute keeps it out of default IntelliSense lists, but it stays
    ''' callable. It overloads the plain-parameter CurrencyRatelist below by parameter type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CurrencyRatelist(ByVal request As EmailReaderService.ws.CurrencyRatelist01) As EmailReaderService.ws.CurrencyRatelist011 Implements EmailReaderService.ws.wsMainSoap.CurrencyRatelist
        ' The request is sent as built. Any field the caller left unset travels with its default
        ' value.
        Return MyBase.Channel.CurrencyRatelist(request)
    End Function
    
    ''' <summary>
    ''' Worked example: CurrencyRatelist(7, d, "D1") builds a CurrencyRatelist01 with currencyID 7,
    ''' EffictiveDate d and DealerCode "D1", sends it through the interface, and returns only the
    ''' reply's CurrencyRatelist01Result DataSet.
    ''' </summary>
    Public Function CurrencyRatelist(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DealerCode As String) As System.Data.DataSet
        ' A new wrapper is created on every call, so no field value can carry over from an earlier
        ' request.
        Dim inValue As EmailReaderService.ws.CurrencyRatelist01 = New EmailReaderService.ws.CurrencyRatelist01
        inValue.currencyID = currencyID
        ' EffictiveDate is a Date value type and can never be Nothing. A VB caller who passes
        ' Nothing sends Date's default value instead.
        inValue.EffictiveDate = EffictiveDate
        inValue.DealerCode = DealerCode
        ' Calling through the wsMainSoap interface reaches whichever class member implements
        ' CurrencyRatelist, whatever that member is named here. The same pattern is used by every
        ' plain-parameter overload in this class.
        Dim retVal As EmailReaderService.ws.CurrencyRatelist011 = CType(Me,EmailReaderService.ws.wsMainSoap).CurrencyRatelist(inValue)
        ' The response wrapper is discarded at this point; the caller gets only the
        ' CurrencyRatelist01Result DataSet it carries.
        Return retVal.CurrencyRatelist01Result
    End Function
    
    ''' <summary>
    ''' This is the Task form of the wrapper-shaped CurrencyRatelist. It returns the channel's Task
    ''' of the whole CurrencyRatelist011 unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CurrencyRatelistAsync(ByVal request As EmailReaderService.ws.CurrencyRatelist01) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CurrencyRatelist011) Implements EmailReaderService.ws.wsMainSoap.CurrencyRatelistAsync
        Return MyBase.Channel.CurrencyRatelistAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike its synchronous twin, this overload returns the Task of the whole CurrencyRatelist011
    ''' wrapper, not a DataSet. The caller must await it and read CurrencyRatelist01Result itself.
    ''' Every plain-parameter Async overload in this class has this same difference.
    ''' </summary>
    Public Function CurrencyRatelistAsync(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CurrencyRatelist011)
        Dim inValue As EmailReaderService.ws.CurrencyRatelist01 = New EmailReaderService.ws.CurrencyRatelist01
        inValue.currencyID = currencyID
        inValue.EffictiveDate = EffictiveDate
        inValue.DealerCode = DealerCode
        ' No await occurs here, so the wrapper Task comes straight back from the interface call.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CurrencyRatelistAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Inside this class the member is named ws_wsMainSoap_CurrencyRatelist1. It is reached as
    ''' CurrencyRatelist1 only through the interface, which is exactly the route the String overload
    ''' below takes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_CurrencyRatelist1(ByVal request As EmailReaderService.ws.CurrencyRatelist02) As EmailReaderService.ws.CurrencyRatelist021 Implements EmailReaderService.ws.wsMainSoap.CurrencyRatelist1
        Return MyBase.Channel.CurrencyRatelist1(request)
    End Function
    
    ''' <summary>
    ''' Worked example: CurrencyRatelist1("D1") sends a CurrencyRatelist02 whose only field is
    ''' DealerCode "D1". It returns the DataSet found in the reply's CurrencyRatelist02Result.
    ''' </summary>
    Public Function CurrencyRatelist1(ByVal DealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CurrencyRatelist02 = New EmailReaderService.ws.CurrencyRatelist02
        inValue.DealerCode = DealerCode
        ' The interface cast is required here. The class's own CurrencyRatelist1 takes a String,
        ' so with Option Strict On a direct call with inValue would not compile against that
        ' overload.
        Dim retVal As EmailReaderService.ws.CurrencyRatelist021 = CType(Me,EmailReaderService.ws.wsMainSoap).CurrencyRatelist1(inValue)
        ' Only the CurrencyRatelist02Result DataSet leaves this method; the CurrencyRatelist021
        ' wrapper is dropped.
        Return retVal.CurrencyRatelist02Result
    End Function
    
    ''' <summary>
    ''' This member forwards the wrapper-shaped Task operation. Its class-level name differs from
    ''' the interface name CurrencyRatelist1Async, just as with its synchronous twin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_CurrencyRatelist1Async(ByVal request As EmailReaderService.ws.CurrencyRatelist02) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CurrencyRatelist021) Implements EmailReaderService.ws.wsMainSoap.CurrencyRatelist1Async
        Return MyBase.Channel.CurrencyRatelist1Async(request)
    End Function
    
    ''' <summary>
    ''' This returns a Task of the CurrencyRatelist021 wrapper. The awaiting caller has to read
    ''' CurrencyRatelist02Result itself.
    ''' </summary>
    Public Function CurrencyRatelist1Async(ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CurrencyRatelist021)
        Dim inValue As EmailReaderService.ws.CurrencyRatelist02 = New EmailReaderService.ws.CurrencyRatelist02
        inValue.DealerCode = DealerCode
        ' As in the synchronous overload, going through the interface is what reaches the renamed
        ' implementing member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CurrencyRatelist1Async(inValue)
    End Function
    
    ''' <summary>
    ''' This is the wrapper shape for CurrencyRatelist2, whose CurrencyRatelist03 request carries
    ''' five fields.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CurrencyRatelist2(ByVal request As EmailReaderService.ws.CurrencyRatelist03) As EmailReaderService.ws.CurrencyRatelist031 Implements EmailReaderService.ws.wsMainSoap.CurrencyRatelist2
        Return MyBase.Channel.CurrencyRatelist2(request)
    End Function
    
    ''' <summary>
    ''' Worked example: CurrencyRatelist2(7, d, f, t, "D1") copies all five values into a
    ''' CurrencyRatelist03 and returns CurrencyRatelist03Result. DateFrom and DateTo are sent
    ''' exactly as given; no check is made here that DateFrom is not later than DateTo.
    ''' </summary>
    Public Function CurrencyRatelist2(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CurrencyRatelist03 = New EmailReaderService.ws.CurrencyRatelist03
        inValue.currencyID = currencyID
        inValue.EffictiveDate = EffictiveDate
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        ' All five fields are set before sending, so no field goes out with a default value by
        ' omission.
        inValue.DealerCode = DealerCode
        Dim retVal As EmailReaderService.ws.CurrencyRatelist031 = CType(Me,EmailReaderService.ws.wsMainSoap).CurrencyRatelist2(inValue)
        ' Only the result DataSet is returned; the CurrencyRatelist031 wrapper is not exposed to
        ' callers of this overload.
        Return retVal.CurrencyRatelist03Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CurrencyRatelist2Async(ByVal request As EmailReaderService.ws.CurrencyRatelist03) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CurrencyRatelist031) Implements EmailReaderService.ws.wsMainSoap.CurrencyRatelist2Async
        Return MyBase.Channel.CurrencyRatelist2Async(request)
    End Function
    
    ''' <summary>
    ''' This builds the same five-field request as the synchronous overload but returns the Task of
    ''' the CurrencyRatelist031 wrapper for the caller to unpack.
    ''' </summary>
    Public Function CurrencyRatelist2Async(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CurrencyRatelist031)
        Dim inValue As EmailReaderService.ws.CurrencyRatelist03 = New EmailReaderService.ws.CurrencyRatelist03
        inValue.currencyID = currencyID
        inValue.EffictiveDate = EffictiveDate
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CurrencyRatelist2Async(inValue)
    End Function
    
    ''' <summary>
    ''' DS is serialized as sent, and the DataSet reply is a separate object built from the
    ''' response.
    ''' </summary>
    Public Function CurrencyRateSave(ByVal DS As System.Data.DataSet, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CurrencyRateSave
        Return MyBase.Channel.CurrencyRateSave(DS, DealerCode)
    End Function
    
    Public Function CurrencyRateSaveAsync(ByVal DS As System.Data.DataSet, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CurrencyRateSaveAsync
        Return MyBase.Channel.CurrencyRateSaveAsync(DS, DealerCode)
    End Function
    
    ''' <summary>
    ''' This follows the same DataSet-in, DataSet-out contract as CurrencyRateSave and is forwarded
    ''' the same way.
    ''' </summary>
    Public Function ExchangeCurrencyRateSave(ByVal DS As System.Data.DataSet, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExchangeCurrencyRateSave
        Return MyBase.Channel.ExchangeCurrencyRateSave(DS, DealerCode)
    End Function
    
    Public Function ExchangeCurrencyRateSaveAsync(ByVal DS As System.Data.DataSet, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExchangeCurrencyRateSaveAsync
        Return MyBase.Channel.ExchangeCurrencyRateSaveAsync(DS, DealerCode)
    End Function
    
    ''' <summary>
    ''' The single dealer code argument is forwarded unchanged.
    ''' </summary>
    Public Function CurrencyLookUpList(ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CurrencyLookUpList
        Return MyBase.Channel.CurrencyLookUpList(DealerCode)
    End Function
    
    Public Function CurrencyLookUpListAsync(ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CurrencyLookUpListAsync
        Return MyBase.Channel.CurrencyLookUpListAsync(DealerCode)
    End Function
    
    ''' <summary>
    ''' CurrencyID and DealerCode are forwarded as given. Zero or negative IDs are not filtered on
    ''' this side.
    ''' </summary>
    Public Function CurrencyRateHistoryList(ByVal CurrencyID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CurrencyRateHistoryList
        Return MyBase.Channel.CurrencyRateHistoryList(CurrencyID, DealerCode)
    End Function
    
    Public Function CurrencyRateHistoryListAsync(ByVal CurrencyID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CurrencyRateHistoryListAsync
        Return MyBase.Channel.CurrencyRateHistoryListAsync(CurrencyID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Here the dealer code comes first and the ID second, which is the reverse of most methods in
    ''' this class. Callers must follow this order when passing arguments positionally.
    ''' </summary>
    Public Function CompanyDepartmentList(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyDepartmentList
        Return MyBase.Channel.CompanyDepartmentList(strDealerCode, iCompanyDepartmentID)
    End Function
    
    Public Function CompanyDepartmentListAsync(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyDepartmentListAsync
        Return MyBase.Channel.CompanyDepartmentListAsync(strDealerCode, iCompanyDepartmentID)
    End Function
    
    ''' <summary>
    ''' This also puts the dealer code first and is otherwise a straight pass-through.
    ''' </summary>
    Public Function ListProductCategoryPriceRule(ByVal strDealerCode As String, ByVal iProductCategoryPriceRuleID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProductCategoryPriceRule
        Return MyBase.Channel.ListProductCategoryPriceRule(strDealerCode, iProductCategoryPriceRuleID)
    End Function
    
    Public Function ListProductCategoryPriceRuleAsync(ByVal strDealerCode As String, ByVal iProductCategoryPriceRuleID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProductCategoryPriceRuleAsync
        Return MyBase.Channel.ListProductCategoryPriceRuleAsync(strDealerCode, iProductCategoryPriceRuleID)
    End Function
    
    ''' <summary>
    ''' The three arguments are forwarded in declared order. The two Integer IDs are adjacent, so
    ''' swapping them would still compile and send the wrong values.
    ''' </summary>
    Public Function CompanyDepartmentFunctionsList(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer, ByVal iCompanyDepartmentFunctionID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CompanyDepartmentFunctionsList
        Return MyBase.Channel.CompanyDepartmentFunctionsList(strDealerCode, iCompanyDepartmentID, iCompanyDepartmentFunctionID)
    End Function
    
    Public Function CompanyDepartmentFunctionsListAsync(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer, ByVal iCompanyDepartmentFunctionID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CompanyDepartmentFunctionsListAsync
        Return MyBase.Channel.CompanyDepartmentFunctionsListAsync(strDealerCode, iCompanyDepartmentID, iCompanyDepartmentFunctionID)
    End Function
    
    ''' <summary>
    ''' Status is forwarded as a raw Integer. No mapping or range check is applied before sending.
    ''' </summary>
    Public Function PrepayConnectionHistory(ByVal NetworkID As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionHistory
        Return MyBase.Channel.PrepayConnectionHistory(NetworkID, Status, strDealerCode)
    End Function
    
    Public Function PrepayConnectionHistoryAsync(ByVal NetworkID As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionHistoryAsync
        Return MyBase.Channel.PrepayConnectionHistoryAsync(NetworkID, Status, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The result is a Boolean, so a False reply is returned without an exception and must be
    ''' checked by the caller.
    ''' </summary>
    Public Function PrepayConnectionHistoryDelete(ByVal PrepayConnectionFileID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionHistoryDelete
        Return MyBase.Channel.PrepayConnectionHistoryDelete(PrepayConnectionFileID, strDealerCode)
    End Function
    
    Public Function PrepayConnectionHistoryDeleteAsync(ByVal PrepayConnectionFileID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionHistoryDeleteAsync
        Return MyBase.Channel.PrepayConnectionHistoryDeleteAsync(PrepayConnectionFileID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The ID and dealer code are forwarded unchanged.
    ''' </summary>
    Public Function GroupCompanyDepartmentFunctionList(ByVal iGroupCompanyDepartmentFunction As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GroupCompanyDepartmentFunctionList
        Return MyBase.Channel.GroupCompanyDepartmentFunctionList(iGroupCompanyDepartmentFunction, strDealerCode)
    End Function
    
    Public Function GroupCompanyDepartmentFunctionListAsync(ByVal iGroupCompanyDepartmentFunction As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GroupCompanyDepartmentFunctionListAsync
        Return MyBase.Channel.GroupCompanyDepartmentFunctionListAsync(iGroupCompanyDepartmentFunction, strDealerCode)
    End Function
    
    ''' <summary>
    ''' All ten arguments are forwarded in the same order. Several neighbouring parameters share a
    ''' type, such as the String slots Reference, Dealer, RANumber and TrackableNo, so a misplaced
    ''' value still compiles; named arguments make the slots explicit. The two Date bounds can never
    ''' be Nothing.
    ''' </summary>
    Public Function DealerReturnSearchForOpen(ByVal Reference As String, ByVal Dealer As String, ByVal RANumber As String, ByVal TrackableNo As String, ByVal fromAuthorizationIssuedDate As Date, ByVal toAuthorizationIssuedDate As Date, ByVal CallingFrom As Integer, ByVal Product As String, ByVal StatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnSearchForOpen
        Return MyBase.Channel.DealerReturnSearchForOpen(Reference, Dealer, RANumber, TrackableNo, fromAuthorizationIssuedDate, toAuthorizationIssuedDate, CallingFrom, Product, StatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the Task form of DealerReturnSearchForOpen and has the same ten-argument order.
    ''' </summary>
    Public Function DealerReturnSearchForOpenAsync(ByVal Reference As String, ByVal Dealer As String, ByVal RANumber As String, ByVal TrackableNo As String, ByVal fromAuthorizationIssuedDate As Date, ByVal toAuthorizationIssuedDate As Date, ByVal CallingFrom As Integer, ByVal Product As String, ByVal StatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnSearchForOpenAsync
        Return MyBase.Channel.DealerReturnSearchForOpenAsync(Reference, Dealer, RANumber, TrackableNo, fromAuthorizationIssuedDate, toAuthorizationIssuedDate, CallingFrom, Product, StatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the wrapper shape for DepartmentList1: a DepartmentListRequest goes out and a
    ''' DepartmentListResponse comes back. Its class-level name differs from the interface member it
    ''' implements.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_DepartmentList1(ByVal request As EmailReaderService.ws.DepartmentListRequest) As EmailReaderService.ws.DepartmentListResponse Implements EmailReaderService.ws.wsMainSoap.DepartmentList1
        Return MyBase.Channel.DepartmentList1(request)
    End Function
    
    ''' <summary>
    ''' Worked example: DepartmentList1("D1") sends a DepartmentListRequest with strDealerCode "D1"
    ''' and returns the reply's DepartmentListResult.
    ''' </summary>
    Public Function DepartmentList1(ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DepartmentListRequest = New EmailReaderService.ws.DepartmentListRequest
        inValue.strDealerCode = strDealerCode
        ' The interface cast is required. The class's DepartmentList1 takes a String, so with
        ' Option Strict On it cannot accept inValue directly.
        Dim retVal As EmailReaderService.ws.DepartmentListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DepartmentList1(inValue)
        Return retVal.DepartmentListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_DepartmentList1Async(ByVal request As EmailReaderService.ws.DepartmentListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DepartmentListResponse) Implements EmailReaderService.ws.wsMainSoap.DepartmentList1Async
        Return MyBase.Channel.DepartmentList1Async(request)
    End Function
    
    ''' <summary>
    ''' This returns a Task of the DepartmentListResponse wrapper, not of a DataSet.
    ''' </summary>
    Public Function DepartmentList1Async(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DepartmentListResponse)
        Dim inValue As EmailReaderService.ws.DepartmentListRequest = New EmailReaderService.ws.DepartmentListRequest
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DepartmentList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' This is the wrapper shape for DepartmentList2, using DepartmentListTangible as the request
    ''' and DepartmentListTangible1 as the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DepartmentList2(ByVal request As EmailReaderService.ws.DepartmentListTangible) As EmailReaderService.ws.DepartmentListTangible1 Implements EmailReaderService.ws.wsMainSoap.DepartmentList2
        Return MyBase.Channel.DepartmentList2(request)
    End Function
    
    ''' <summary>
    ''' Worked example: DepartmentList2(True, "D1") sends bIntangible True with strDealerCode "D1"
    ''' and returns DepartmentListTangibleResult.
    ''' </summary>
    Public Function DepartmentList2(ByVal bIntangible As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DepartmentListTangible = New EmailReaderService.ws.DepartmentListTangible
        inValue.bIntangible = bIntangible
        inValue.strDealerCode = strDealerCode
        ' This call goes through the interface so that it lands on the wrapper-taking member
        ' rather than on this overload.
        Dim retVal As EmailReaderService.ws.DepartmentListTangible1 = CType(Me,EmailReaderService.ws.wsMainSoap).DepartmentList2(inValue)
        Return retVal.DepartmentListTangibleResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DepartmentList2Async(ByVal request As EmailReaderService.ws.DepartmentListTangible) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DepartmentListTangible1) Implements EmailReaderService.ws.wsMainSoap.DepartmentList2Async
        Return MyBase.Channel.DepartmentList2Async(request)
    End Function
    
    ''' <summary>
    ''' This returns a Task of the DepartmentListTangible1 wrapper, which the caller unpacks.
    ''' </summary>
    Public Function DepartmentList2Async(ByVal bIntangible As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DepartmentListTangible1)
        Dim inValue As EmailReaderService.ws.DepartmentListTangible = New EmailReaderService.ws.DepartmentListTangible
        inValue.bIntangible = bIntangible
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DepartmentList2Async(inValue)
    End Function
    
    ''' <summary>
    ''' intDepartmentID is forwarded without validation.
    ''' </summary>
    Public Function DepartmentSearch(ByVal intDepartmentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DepartmentSearch
        Return MyBase.Channel.DepartmentSearch(intDepartmentID, strDealerCode)
    End Function
    
    Public Function DepartmentSearchAsync(ByVal intDepartmentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DepartmentSearchAsync
        Return MyBase.Channel.DepartmentSearchAsync(intDepartmentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The changed DataSet goes out and a separate DataSet comes back with the reply.
    ''' </summary>
    Public Function DepartmentSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DepartmentSave
        Return MyBase.Channel.DepartmentSave(dsChanges, strDealerCode)
    End Function
    
    Public Function DepartmentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DepartmentSaveAsync
        Return MyBase.Channel.DepartmentSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the only input and is forwarded unchanged.
    ''' </summary>
    Public Function CountryList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CountryList
        Return MyBase.Channel.CountryList(strDealerCode)
    End Function
    
    Public Function CountryListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CountryListAsync
        Return MyBase.Channel.CountryListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' This has the same shape as CountryList but calls a different service operation.
    ''' </summary>
    Public Function OperationalCountryList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.OperationalCountryList
        Return MyBase.Channel.OperationalCountryList(strDealerCode)
    End Function
    
    Public Function OperationalCountryListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.OperationalCountryListAsync
        Return MyBase.Channel.OperationalCountryListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is a DataSet-in, DataSet-out save like the other Save operations here.
    ''' </summary>
    Public Function CountrySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CountrySave
        Return MyBase.Channel.CountrySave(dsChanges, strDealerCode)
    End Function
    
    Public Function CountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CountrySaveAsync
        Return MyBase.Channel.CountrySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CountryID is forwarded as given.
    ''' </summary>
    Public Function SelectedCountry(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelectedCountry
        Return MyBase.Channel.SelectedCountry(CountryID, strDealerCode)
    End Function
    
    Public Function SelectedCountryAsync(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelectedCountryAsync
        Return MyBase.Channel.SelectedCountryAsync(CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Name is sent exactly as passed; no trimming or case change happens on this side.
    ''' </summary>
    Public Function CountryListForName(ByVal Name As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CountryListForName
        Return MyBase.Channel.CountryListForName(Name, strDealerCode)
    End Function
    
    Public Function CountryListForNameAsync(ByVal Name As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CountryListForNameAsync
        Return MyBase.Channel.CountryListForNameAsync(Name, strDealerCode)
    End Function
    
    ''' <summary>
    ''' sConnectionString is sent to the service as an ordinary string argument. This client neither
    ''' reads nor uses it.
    ''' </summary>
    Public Function LoadData(ByVal sConnectionString As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LoadData
        Return MyBase.Channel.LoadData(sConnectionString, strDealerCode)
    End Function
    
    Public Function LoadDataAsync(ByVal sConnectionString As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LoadDataAsync
        Return MyBase.Channel.LoadDataAsync(sConnectionString, strDealerCode)
    End Function
    
    ''' <summary>
    ''' intSiteID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function ListNotifications(ByVal intSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListNotifications
        Return MyBase.Channel.ListNotifications(intSiteID, strDealerCode)
    End Function
    
    Public Function ListNotificationsAsync(ByVal intSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListNotificationsAsync
        Return MyBase.Channel.ListNotificationsAsync(intSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This forwards the dealer code only. Its sibling VATRuleList below has the same shape.
    ''' </summary>
    Public Function VATRuleWithRateList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VATRuleWithRateList
        Return MyBase.Channel.VATRuleWithRateList(strDealerCode)
    End Function
    
    Public Function VATRuleWithRateListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VATRuleWithRateListAsync
        Return MyBase.Channel.VATRuleWithRateListAsync(strDealerCode)
    End Function
    
    Public Function VATRuleList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VATRuleList
        Return MyBase.Channel.VATRuleList(strDealerCode)
    End Function
    
    Public Function VATRuleListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VATRuleListAsync
        Return MyBase.Channel.VATRuleListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The reply is typed Object. Under Option Strict On, callers need an explicit conversion
    ''' before using it, and its runtime type depends on what the service and serializer produce.
    ''' </summary>
    Public Function SaveVATRule(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.SaveVATRule
        Return MyBase.Channel.SaveVATRule(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task result is also Object, so the same explicit conversion applies after awaiting.
    ''' </summary>
    Public Function SaveVATRuleAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.SaveVATRuleAsync
        Return MyBase.Channel.SaveVATRuleAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iWithAll is forwarded as a raw Integer.
    ''' </summary>
    Public Function VATRuleProductTypeList(ByVal iWithAll As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VATRuleProductTypeList
        Return MyBase.Channel.VATRuleProductTypeList(iWithAll, strDealerCode)
    End Function
    
    Public Function VATRuleProductTypeListAsync(ByVal iWithAll As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VATRuleProductTypeListAsync
        Return MyBase.Channel.VATRuleProductTypeListAsync(iWithAll, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iTaxGroupID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function TaxGroupList(ByVal iTaxGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TaxGroupList
        Return MyBase.Channel.TaxGroupList(iTaxGroupID, strDealerCode)
    End Function
    
    Public Function TaxGroupListAsync(ByVal iTaxGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TaxGroupListAsync
        Return MyBase.Channel.TaxGroupListAsync(iTaxGroupID, strDealerCode)
    End Function
    
    Public Function TaxGroupListForDealer(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TaxGroupListForDealer
        Return MyBase.Channel.TaxGroupListForDealer(strDealerCode)
    End Function
    
    Public Function TaxGroupListForDealerAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TaxGroupListForDealerAsync
        Return MyBase.Channel.TaxGroupListForDealerAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is a DataSet-in, DataSet-out save forwarded directly to the channel.
    ''' </summary>
    Public Function TaxGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TaxGroupSave
        Return MyBase.Channel.TaxGroupSave(dsChanges, strDealerCode)
    End Function
    
    Public Function TaxGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TaxGroupSaveAsync
        Return MyBase.Channel.TaxGroupSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The two adjacent Integer IDs come first, product then country. Swapping them would still
    ''' compile.
    ''' </summary>
    Public Function TaxGroupListByProduct(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TaxGroupListByProduct
        Return MyBase.Channel.TaxGroupListByProduct(iProductID, iCountryID, strDealerCode)
    End Function
    
    Public Function TaxGroupListByProductAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TaxGroupListByProductAsync
        Return MyBase.Channel.TaxGroupListByProductAsync(iProductID, iCountryID, strDealerCode)
    End Function
    
    Public Function ListTaxGroupType(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListTaxGroupType
        Return MyBase.Channel.ListTaxGroupType(strDealerCode)
    End Function
    
    Public Function ListTaxGroupTypeAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListTaxGroupTypeAsync
        Return MyBase.Channel.ListTaxGroupTypeAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The two Integer IDs and strFreeText are forwarded exactly as given.
    ''' </summary>
    Public Function LanguageTranslationSearch(ByVal iTranslationID As Integer, ByVal iLanguageID As Integer, ByVal strFreeText As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LanguageTranslationSearch
        Return MyBase.Channel.LanguageTranslationSearch(iTranslationID, iLanguageID, strFreeText, strDealerCode)
    End Function
    
    Public Function LanguageTranslationSearchAsync(ByVal iTranslationID As Integer, ByVal iLanguageID As Integer, ByVal strFreeText As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LanguageTranslationSearchAsync
        Return MyBase.Channel.LanguageTranslationSearchAsync(iTranslationID, iLanguageID, strFreeText, strDealerCode)
    End Function
    
    Public Function DealerLanguageList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerLanguageList
        Return MyBase.Channel.DealerLanguageList(strDealerCode)
    End Function
    
    Public Function DealerLanguageListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerLanguageListAsync
        Return MyBase.Channel.DealerLanguageListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The result is a Boolean, so a False reply must be checked by the caller because no exception
    ''' is raised for it.
    ''' </summary>
    Public Function LanguageTranslationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.LanguageTranslationSave
        Return MyBase.Channel.LanguageTranslationSave(dsChanges, strDealerCode)
    End Function
    
    Public Function LanguageTranslationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.LanguageTranslationSaveAsync
        Return MyBase.Channel.LanguageTranslationSaveAsync(dsChanges, strDealerCode)
    End Function
    
    Public Function LanguageResourceFileSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.LanguageResourceFileSave
        Return MyBase.Channel.LanguageResourceFileSave(dsChanges, strDealerCode)
    End Function
    
    Public Function LanguageResourceFileSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.LanguageResourceFileSaveAsync
        Return MyBase.Channel.LanguageResourceFileSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' LanguageList and LanguageListWithoutFile take identical arguments but call different
    ''' operations. Picking the wrong name would compile without complaint.
    ''' </summary>
    Public Function LanguageList(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LanguageList
        Return MyBase.Channel.LanguageList(iID, iAppID, strDealerCode)
    End Function
    
    Public Function LanguageListAsync(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LanguageListAsync
        Return MyBase.Channel.LanguageListAsync(iID, iAppID, strDealerCode)
    End Function
    
    Public Function LanguageListWithoutFile(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LanguageListWithoutFile
        Return MyBase.Channel.LanguageListWithoutFile(iID, iAppID, strDealerCode)
    End Function
    
    Public Function LanguageListWithoutFileAsync(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LanguageListWithoutFileAsync
        Return MyBase.Channel.LanguageListWithoutFileAsync(iID, iAppID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function ALLLanguageList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ALLLanguageList
        Return MyBase.Channel.ALLLanguageList(iID, strDealerCode)
    End Function
    
    Public Function ALLLanguageListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ALLLanguageListAsync
        Return MyBase.Channel.ALLLanguageListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This save returns a Boolean, unlike the DataSet-returning saves elsewhere in this class.
    ''' </summary>
    Public Function LanguageSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.LanguageSave
        Return MyBase.Channel.LanguageSave(dsChanges, strDealerCode)
    End Function
    
    Public Function LanguageSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.LanguageSaveAsync
        Return MyBase.Channel.LanguageSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iTrackableFormatID is forwarded without validation.
    ''' </summary>
    Public Function TrackableFormatList(ByVal iTrackableFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableFormatList
        Return MyBase.Channel.TrackableFormatList(iTrackableFormatID, strDealerCode)
    End Function
    
    Public Function TrackableFormatListAsync(ByVal iTrackableFormatID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableFormatListAsync
        Return MyBase.Channel.TrackableFormatListAsync(iTrackableFormatID, strDealerCode)
    End Function
    
    Public Function DataTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DataTypeList
        Return MyBase.Channel.DataTypeList(strDealerCode)
    End Function
    
    Public Function DataTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DataTypeListAsync
        Return MyBase.Channel.DataTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Twelve arguments are forwarded in declared order. Most of them are adjacent Integers, so a
    ''' misordered positional call still compiles; DateBegin can never be Nothing.
    ''' </summary>
    Public Function StockAgeNotifications(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal SupplierID As Integer, ByVal DateBegin As Date, ByVal Type As Integer, ByVal RegionID As Integer, ByVal TrackableItemStatus As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockAgeNotifications
        Return MyBase.Channel.StockAgeNotifications(SiteID, LocationID, ProductCategoryID, DepartmentID, SupplierID, DateBegin, Type, RegionID, TrackableItemStatus, EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    Public Function StockAgeNotificationsAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal SupplierID As Integer, ByVal DateBegin As Date, ByVal Type As Integer, ByVal RegionID As Integer, ByVal TrackableItemStatus As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockAgeNotificationsAsync
        Return MyBase.Channel.StockAgeNotificationsAsync(SiteID, LocationID, ProductCategoryID, DepartmentID, SupplierID, DateBegin, Type, RegionID, TrackableItemStatus, EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is a DataSet-in, DataSet-out save forwarded directly.
    ''' </summary>
    Public Function TrackableFormatSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableFormatSave
        Return MyBase.Channel.TrackableFormatSave(dsChanges, strDealerCode)
    End Function
    
    Public Function TrackableFormatSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableFormatSaveAsync
        Return MyBase.Channel.TrackableFormatSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This has the same contract as TrackableFormatSave but calls the TrackableFormatTypeSave
    ''' operation.
    ''' </summary>
    Public Function TrackableFormatTypeSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableFormatTypeSave
        Return MyBase.Channel.TrackableFormatTypeSave(dsChanges, strDealerCode)
    End Function
    
    Public Function TrackableFormatTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableFormatTypeSaveAsync
        Return MyBase.Channel.TrackableFormatTypeSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' NetworkID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function NetworkLogoSelect(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NetworkLogoSelect
        Return MyBase.Channel.NetworkLogoSelect(NetworkID, strDealerCode)
    End Function
    
    Public Function NetworkLogoSelectAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NetworkLogoSelectAsync
        Return MyBase.Channel.NetworkLogoSelectAsync(NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the wrapper shape for NetworkSelect: a NetworkSelect01 goes out and a
    ''' NetworkSelect011 comes back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function NetworkSelect(ByVal request As EmailReaderService.ws.NetworkSelect01) As EmailReaderService.ws.NetworkSelect011 Implements EmailReaderService.ws.wsMainSoap.NetworkSelect
        Return MyBase.Channel.NetworkSelect(request)
    End Function
    
    ''' <summary>
    ''' Worked example: NetworkSelect(3, "D1") sends a NetworkSelect01 with NetworkID 3 and
    ''' strDealerCode "D1" and returns NetworkSelect01Result.
    ''' </summary>
    Public Function NetworkSelect(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.NetworkSelect01 = New EmailReaderService.ws.NetworkSelect01
        inValue.NetworkID = NetworkID
        inValue.strDealerCode = strDealerCode
        ' Calling through the interface lands on the wrapper-taking member above.
        Dim retVal As EmailReaderService.ws.NetworkSelect011 = CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelect(inValue)
        Return retVal.NetworkSelect01Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function NetworkSelectAsync(ByVal request As EmailReaderService.ws.NetworkSelect01) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect011) Implements EmailReaderService.ws.wsMainSoap.NetworkSelectAsync
        Return MyBase.Channel.NetworkSelectAsync(request)
    End Function
    
    ''' <summary>
    ''' This returns a Task of the NetworkSelect011 wrapper; the caller reads NetworkSelect01Result
    ''' after awaiting.
    ''' </summary>
    Public Function NetworkSelectAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect011)
        Dim inValue As EmailReaderService.ws.NetworkSelect01 = New EmailReaderService.ws.NetworkSelect01
        inValue.NetworkID = NetworkID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelectAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the wrapper shape for NetworkSelect1, which uses NetworkSelect02 and
    ''' NetworkSelect021.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function NetworkSelect1(ByVal request As EmailReaderService.ws.NetworkSelect02) As EmailReaderService.ws.NetworkSelect021 Implements EmailReaderService.ws.wsMainSoap.NetworkSelect1
        Return MyBase.Channel.NetworkSelect1(request)
    End Function
    
    ''' <summary>
    ''' Worked example: NetworkSelect1(3, False, "D1") sends NetworkID 3, IsActive False and
    ''' strDealerCode "D1", then returns NetworkSelect02Result.
    ''' </summary>
    Public Function NetworkSelect1(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.NetworkSelect02 = New EmailReaderService.ws.NetworkSelect02
        inValue.NetworkID = NetworkID
        inValue.IsActive = IsActive
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.NetworkSelect021 = CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelect1(inValue)
        Return retVal.NetworkSelect02Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function NetworkSelect1Async(ByVal request As EmailReaderService.ws.NetworkSelect02) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect021) Implements EmailReaderService.ws.wsMainSoap.NetworkSelect1Async
        Return MyBase.Channel.NetworkSelect1Async(request)
    End Function
    
    ''' <summary>
    ''' This builds the same three-field request but returns the Task of the NetworkSelect021
    ''' wrapper.
    ''' </summary>
    Public Function NetworkSelect1Async(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect021)
        Dim inValue As EmailReaderService.ws.NetworkSelect02 = New EmailReaderService.ws.NetworkSelect02
        inValue.NetworkID = NetworkID
        inValue.IsActive = IsActive
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelect1Async(inValue)
    End Function
    
    ''' <summary>
    ''' This forwards the caller's NetworkSelect03 and returns the NetworkSelect031 reply unchanged.
    ''' The caller therefore fills the request fields and reads the result field itself.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function NetworkSelect2(ByVal request As EmailReaderService.ws.NetworkSelect03) As EmailReaderService.ws.NetworkSelect031 Implements EmailReaderService.ws.wsMainSoap.NetworkSelect2
        Return MyBase.Channel.NetworkSelect2(request)
    End Function
    
End Class
