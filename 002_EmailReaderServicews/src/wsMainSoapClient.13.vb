' Forwards calls to the wsMainSoap SOAP service through the channel that ClientBase holds, so that
' each operation is available both as a blocking call and as a Task-returning call. Most members
' pass their arguments straight to MyBase.Channel and return its reply as is, mostly a DataSet.
' Operations whose requests and replies travel as wrapper message objects come in two layers. A
' hidden interface member sends the wrapper, and a public overload with flat parameters builds the
' wrapper, calls back through the wsMainSoap interface on Me, and unwraps the reply. Every call on
' one instance shares the same base channel.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Threading.Tasks


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Passes all nine arguments in the same order to the service. bPrepay is an Integer while
    ''' bNewVolumeBonusGroup is a Boolean, so under Option Strict On a caller holding a Boolean must
    ''' convert it explicitly; CInt(True) gives -1 in VB, not 1. ConnectionTypeIDs and
    ''' BusinessTypeIDs are sent as single strings, with no splitting or checking here.
    ''' </summary>
    Public Function VolumeBonusGroupProductCategorySearch(ByVal NetworkID As Integer, ByVal ConnectionTypeIDs As String, ByVal BonusBandID As Integer, ByVal ServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal BusinessTypeIDs As String, ByVal bNewVolumeBonusGroup As Boolean, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupProductCategorySearch
        Return MyBase.Channel.VolumeBonusGroupProductCategorySearch(NetworkID, ConnectionTypeIDs, BonusBandID, ServiceProviderID, bPrepay, BusinessTypeIDs, bNewVolumeBonusGroup, VolumeBonusGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as the blocking search. The Task from the channel is handed back as is, with
    ''' no Await in this method, so the DataSet and any service fault only appear when the caller
    ''' awaits it.
    ''' </summary>
    Public Function VolumeBonusGroupProductCategorySearchAsync(ByVal NetworkID As Integer, ByVal ConnectionTypeIDs As String, ByVal BonusBandID As Integer, ByVal ServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal BusinessTypeIDs As String, ByVal bNewVolumeBonusGroup As Boolean, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupProductCategorySearchAsync
        Return MyBase.Channel.VolumeBonusGroupProductCategorySearchAsync(NetworkID, ConnectionTypeIDs, BonusBandID, ServiceProviderID, bPrepay, BusinessTypeIDs, bNewVolumeBonusGroup, VolumeBonusGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet the service produces for the delivery method, site and price type. No
    ''' argument is checked on this side, so a zero or unknown ID reaches the service unchanged.
    ''' </summary>
    Public Function DeliveryProductDetails(ByVal DeliveryMethodID As Integer, ByVal SiteID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeliveryProductDetails
        Return MyBase.Channel.DeliveryProductDetails(DeliveryMethodID, SiteID, PriceTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of DeliveryProductDetails. It takes the same four arguments in the same order and
    ''' returns the channel's Task directly.
    ''' </summary>
    Public Function DeliveryProductDetailsAsync(ByVal DeliveryMethodID As Integer, ByVal SiteID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeliveryProductDetailsAsync
        Return MyBase.Channel.DeliveryProductDetailsAsync(DeliveryMethodID, SiteID, PriceTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the delivery method, product and supplier IDs together with the dealer code, and
    ''' returns the service's DataSet unchanged.
    ''' </summary>
    Public Function CourierLink(ByVal DeliveryMethodID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CourierLink
        Return MyBase.Channel.CourierLink(DeliveryMethodID, ProductID, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task for CourierLink without awaiting it, so the calling thread is not
    ''' held while the reply is on its way.
    ''' </summary>
    Public Function CourierLinkAsync(ByVal DeliveryMethodID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CourierLinkAsync
        Return MyBase.Channel.CourierLinkAsync(DeliveryMethodID, ProductID, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Requests delivery methods by a single DeliveryMethodID. How a zero or negative ID is treated
    ''' is decided by the service, not here.
    ''' </summary>
    Public Function DeliveryMethodsList(ByVal DeliveryMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodsList
        Return MyBase.Channel.DeliveryMethodsList(DeliveryMethodID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaitable form of DeliveryMethodsList. It has the same two parameters and the same DataSet
    ''' result once the Task completes.
    ''' </summary>
    Public Function DeliveryMethodsListAsync(ByVal DeliveryMethodID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodsListAsync
        Return MyBase.Channel.DeliveryMethodsListAsync(DeliveryMethodID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds a WorkStationID to the delivery method lookup and forwards both IDs and the dealer code
    ''' in that order.
    ''' </summary>
    Public Function DeliveryMethodWithLabelPrinterList(ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodWithLabelPrinterList
        Return MyBase.Channel.DeliveryMethodWithLabelPrinterList(DeliveryMethodID, WorkStationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of DeliveryMethodWithLabelPrinterList, passed through with no changes to the
    ''' arguments.
    ''' </summary>
    Public Function DeliveryMethodWithLabelPrinterListAsync(ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodWithLabelPrinterListAsync
        Return MyBase.Channel.DeliveryMethodWithLabelPrinterListAsync(DeliveryMethodID, WorkStationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Filters the delivery method lookup by SupplierID as well. The operation name is spelled
    ''' exactly as the service contract declares it, so renaming it here would break the Implements
    ''' clause.
    ''' </summary>
    Public Function DeliveryMethodsListForSaleFullfiment(ByVal DeliveryMethodID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodsListForSaleFullfiment
        Return MyBase.Channel.DeliveryMethodsListForSaleFullfiment(DeliveryMethodID, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of DeliveryMethodsListForSaleFullfiment. Its name has to match the contract's
    ''' async member exactly.
    ''' </summary>
    Public Function DeliveryMethodsListForSaleFullfimentAsync(ByVal DeliveryMethodID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodsListForSaleFullfimentAsync
        Return MyBase.Channel.DeliveryMethodsListForSaleFullfimentAsync(DeliveryMethodID, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a whole DataSet of delivery methods to be saved and gives back the DataSet that the
    ''' service returns. Callers should read the saved state from the return value. The DataSet
    ''' comes before the dealer code here, whereas SaveDeals takes the dealer code first; Option
    ''' Strict catches a swapped pair because the two types differ.
    ''' </summary>
    Public Function DeliveryMethodsSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodsSave
        Return MyBase.Channel.DeliveryMethodsSave(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of DeliveryMethodsSave. It keeps the same argument order, with the DataSet first
    ''' and the dealer code second.
    ''' </summary>
    Public Function DeliveryMethodsSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeliveryMethodsSaveAsync
        Return MyBase.Channel.DeliveryMethodsSaveAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up managers for an employee and a stock site and returns the service's DataSet.
    ''' </summary>
    Public Function ManagerList(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ManagerList
        Return MyBase.Channel.ManagerList(iEmployeeID, StockSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task for ManagerList, with the same three arguments in order.
    ''' </summary>
    Public Function ManagerListAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ManagerListAsync
        Return MyBase.Channel.ManagerListAsync(iEmployeeID, StockSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds a company department function ID to the ManagerList arguments. The four values are
    ''' forwarded in the declared order, and that order must match the contract.
    ''' </summary>
    Public Function ManagerListForEffectedStatus(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal iCompanyDepartmentFunctionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ManagerListForEffectedStatus
        Return MyBase.Channel.ManagerListForEffectedStatus(iEmployeeID, StockSiteID, iCompanyDepartmentFunctionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of ManagerListForEffectedStatus, passed straight through.
    ''' </summary>
    Public Function ManagerListForEffectedStatusAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal iCompanyDepartmentFunctionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ManagerListForEffectedStatusAsync
        Return MyBase.Channel.ManagerListForEffectedStatusAsync(iEmployeeID, StockSiteID, iCompanyDepartmentFunctionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Carries the ManagerLookUpList contract operation, whose request and reply are wrapper
    ''' objects. The attribute keeps it out of IntelliSense so that callers use the flat overload
    ''' below. It is reached through a wsMainSoap-typed reference, which is how that overload calls
    ''' it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_ManagerLookUpList(ByVal request As EmailReaderService.ws.ManagerLookUpListRequest) As EmailReaderService.ws.ManagerLookUpListResponse Implements EmailReaderService.ws.wsMainSoap.ManagerLookUpList
        Return MyBase.Channel.ManagerLookUpList(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that packs the dealer code into a ManagerLookUpListRequest and returns only
    ''' the byte array from the reply. The bytes come back untouched, and any decoding is left to
    ''' the caller.
    ''' </summary>
    Public Function ManagerLookUpList(ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ManagerLookUpListRequest = New EmailReaderService.ws.ManagerLookUpListRequest()
        inValue.strDealerCode = strDealerCode
        ' Casting Me to the interface sends the call to the hidden implementation above, which in
        ' turn uses MyBase.Channel. Calling MyBase.Channel here directly would skip that member,
        ' so any change made there would not apply to this path.
        Dim retVal As EmailReaderService.ws.ManagerLookUpListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ManagerLookUpList(inValue)
        ' Unwraps the reply. Only ManagerLookUpListResult is kept, and the rest of the response
        ' object is dropped.
        Return retVal.ManagerLookUpListResult
    End Function
    
    ''' <summary>
    ''' Hidden Task-returning counterpart that sends the request wrapper through the channel and
    ''' hands back the reply wrapper in a Task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ws_wsMainSoap_ManagerLookUpListAsync(ByVal request As EmailReaderService.ws.ManagerLookUpListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ManagerLookUpListResponse) Implements EmailReaderService.ws.wsMainSoap.ManagerLookUpListAsync
        Return MyBase.Channel.ManagerLookUpListAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the request the same way as the blocking overload, but returns Task(Of
    ''' ManagerLookUpListResponse) rather than bytes. After awaiting, the caller has to read
    ''' ManagerLookUpListResult itself.
    ''' </summary>
    Public Function ManagerLookUpListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ManagerLookUpListResponse)
        Dim inValue As EmailReaderService.ws.ManagerLookUpListRequest = New EmailReaderService.ws.ManagerLookUpListRequest()
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface cast so that the hidden async member above carries out the
        ' call.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ManagerLookUpListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends an array of lookup list names with the employee and site IDs and receives an untyped
    ''' Object array. Each element must be cast by the caller, since nothing here gives the elements
    ''' a type or checks the array length.
    ''' </summary>
    Public Function ManagerListManagerLookUpListLoadLookupListSite(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strLoadLookupList() As String, ByVal strDealerCode As String) As Object() Implements EmailReaderService.ws.wsMainSoap.ManagerListManagerLookUpListLoadLookupListSite
        Return MyBase.Channel.ManagerListManagerLookUpListLoadLookupListSite(iEmployeeID, StockSiteID, strLoadLookupList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the combined lookup. It returns Task(Of Object()) from the channel without
    ''' inspecting it.
    ''' </summary>
    Public Function ManagerListManagerLookUpListLoadLookupListSiteAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strLoadLookupList() As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object()) Implements EmailReaderService.ws.wsMainSoap.ManagerListManagerLookUpListLoadLookupListSiteAsync
        Return MyBase.Channel.ManagerListManagerLookUpListLoadLookupListSiteAsync(iEmployeeID, StockSiteID, strLoadLookupList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden wrapper-based member for the LatestDealList contract operation. It shares its name
    ''' with the flat overload below, and VB tells the two apart only by their parameter lists: a
    ''' single LatestDealList01 here, twelve values there.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealList(ByVal request As EmailReaderService.ws.LatestDealList01) As EmailReaderService.ws.LatestDealList011 Implements EmailReaderService.ws.wsMainSoap.LatestDealList
        Return MyBase.Channel.LatestDealList(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that copies twelve arguments into a LatestDealList01 request, sends it, and
    ''' returns the DataSet held in the reply. For example, DealID = 5 and FreeDeals = True become
    ''' inValue.DealID = 5 and inValue.FreeDeals = True, and the DataSet that comes back is
    ''' LatestDealList01Result.
    ''' </summary>
    Public Function LatestDealList(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean) As System.Data.DataSet
        ' A new request object is made on every call, so nothing from an earlier call is carried
        ' into this one.
        Dim inValue As EmailReaderService.ws.LatestDealList01 = New EmailReaderService.ws.LatestDealList01()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.FreeDeals = FreeDeals
        ' The interface cast sends the request to the hidden LatestDealList(request) member rather
        ' than back into this overload, because the argument type differs. That prevents the call
        ' from recursing into itself.
        Dim retVal As EmailReaderService.ws.LatestDealList011 = CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealList(inValue)
        ' Only the DataSet is returned. LatestDealList011 is the reply wrapper and is dropped at
        ' this point.
        Return retVal.LatestDealList01Result
    End Function
    
    ''' <summary>
    ''' Hidden Task form of the wrapper call that returns the reply wrapper inside a Task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealListAsync(ByVal request As EmailReaderService.ws.LatestDealList01) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList011) Implements EmailReaderService.ws.wsMainSoap.LatestDealListAsync
        Return MyBase.Channel.LatestDealListAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills a LatestDealList01 exactly as the blocking overload does, but the Task it returns
    ''' holds the LatestDealList011 wrapper. Callers must read LatestDealList01Result after awaiting
    ''' it.
    ''' </summary>
    Public Function LatestDealListAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList011)
        Dim inValue As EmailReaderService.ws.LatestDealList01 = New EmailReaderService.ws.LatestDealList01()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.FreeDeals = FreeDeals
        ' Dispatches through the interface to the hidden LatestDealListAsync(request), which is
        ' chosen over this overload by its parameter type.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends nine flat arguments, among them iSupplierID, without a wrapper object, and returns the
    ''' service's DataSet. There is no fromSetUp, AllownonStaffCommission or FreeDeals argument on
    ''' this operation.
    ''' </summary>
    Public Function LatestDealListForSupplier(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal iSupplierID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LatestDealListForSupplier
        Return MyBase.Channel.LatestDealListForSupplier(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, iSupplierID)
    End Function
    
    ''' <summary>
    ''' Task form of LatestDealListForSupplier, passed through unchanged.
    ''' </summary>
    Public Function LatestDealListForSupplierAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal iSupplierID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LatestDealListForSupplierAsync
        Return MyBase.Channel.LatestDealListForSupplierAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, iSupplierID)
    End Function
    
    ''' <summary>
    ''' Takes ten flat arguments, with fromSetUp and FreeDeals but no iSupplierID, and returns the
    ''' DataSet for the deal. The arguments must stay in the contract's order, because several
    ''' neighbouring ones share a type and the compiler would not catch a swap.
    ''' </summary>
    Public Function DealDetail(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal FreeDeals As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealDetail
        Return MyBase.Channel.DealDetail(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, FreeDeals)
    End Function
    
    ''' <summary>
    ''' Task form of DealDetail with the same ten arguments in the same order.
    ''' </summary>
    Public Function DealDetailAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal FreeDeals As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealDetailAsync
        Return MyBase.Channel.DealDetailAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, FreeDeals)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for the dealer code and a single DealID.
    ''' </summary>
    Public Function DealList(ByVal strDealerCode As String, ByVal DealID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealList
        Return MyBase.Channel.DealList(strDealerCode, DealID)
    End Function
    
    ''' <summary>
    ''' Task form of DealList.
    ''' </summary>
    Public Function DealListAsync(ByVal strDealerCode As String, ByVal DealID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealListAsync
        Return MyBase.Channel.DealListAsync(strDealerCode, DealID)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for one DealItemID.
    ''' </summary>
    Public Function DealItemList(ByVal strDealerCode As String, ByVal DealItemID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealItemList
        Return MyBase.Channel.DealItemList(strDealerCode, DealItemID)
    End Function
    
    ''' <summary>
    ''' Task form of DealItemList.
    ''' </summary>
    Public Function DealItemListAsync(ByVal strDealerCode As String, ByVal DealItemID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealItemListAsync
        Return MyBase.Channel.DealItemListAsync(strDealerCode, DealItemID)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for one DealChannelID.
    ''' </summary>
    Public Function DealChannelList(ByVal strDealerCode As String, ByVal DealChannelID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealChannelList
        Return MyBase.Channel.DealChannelList(strDealerCode, DealChannelID)
    End Function
    
    ''' <summary>
    ''' Task form of DealChannelList.
    ''' </summary>
    Public Function DealChannelListAsync(ByVal strDealerCode As String, ByVal DealChannelID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealChannelListAsync
        Return MyBase.Channel.DealChannelListAsync(strDealerCode, DealChannelID)
    End Function
    
    ''' <summary>
    ''' Saves a DataSet of deals and returns an Integer from the service. The dealer code comes
    ''' first here, unlike DeliveryMethodsSave.
    ''' </summary>
    Public Function SaveDeals(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveDeals
        Return MyBase.Channel.SaveDeals(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Task(Of Integer) form of SaveDeals. The Integer is only available once the Task completes.
    ''' </summary>
    Public Function SaveDealsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveDealsAsync
        Return MyBase.Channel.SaveDealsAsync(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Saves deal items and returns a Boolean, unlike SaveDeals, which returns an Integer. Callers
    ''' need to test that Boolean, because a False result raises no exception here.
    ''' </summary>
    Public Function SaveDealItems(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaveDealItems
        Return MyBase.Channel.SaveDealItems(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Task(Of Boolean) form of SaveDealItems.
    ''' </summary>
    Public Function SaveDealItemsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaveDealItemsAsync
        Return MyBase.Channel.SaveDealItemsAsync(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Saves deal channels. Like SaveDealItems, it reports its outcome only through the returned
    ''' Boolean.
    ''' </summary>
    Public Function SaveDealChannels(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaveDealChannels
        Return MyBase.Channel.SaveDealChannels(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Task(Of Boolean) form of SaveDealChannels.
    ''' </summary>
    Public Function SaveDealChannelsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaveDealChannelsAsync
        Return MyBase.Channel.SaveDealChannelsAsync(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Hidden wrapper member for the LatestDealList1 operation, which uses the LatestDealList02
    ''' request and LatestDealList021 reply types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealList1(ByVal request As EmailReaderService.ws.LatestDealList02) As EmailReaderService.ws.LatestDealList021 Implements EmailReaderService.ws.wsMainSoap.LatestDealList1
        Return MyBase.Channel.LatestDealList1(request)
    End Function
    
    ''' <summary>
    ''' Same flow as LatestDealList, but the twelfth value is DealsSearchText instead of FreeDeals.
    ''' The result is LatestDealList02Result from the reply.
    ''' </summary>
    Public Function LatestDealList1(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.LatestDealList02 = New EmailReaderService.ws.LatestDealList02()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.DealsSearchText = DealsSearchText
        ' Sends the request through the interface to the hidden LatestDealList1(request) member.
        Dim retVal As EmailReaderService.ws.LatestDealList021 = CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealList1(inValue)
        ' Returns only the DataSet from the LatestDealList021 reply.
        Return retVal.LatestDealList02Result
    End Function
    
    ''' <summary>
    ''' Hidden Task form that returns the LatestDealList021 wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealList1Async(ByVal request As EmailReaderService.ws.LatestDealList02) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList021) Implements EmailReaderService.ws.wsMainSoap.LatestDealList1Async
        Return MyBase.Channel.LatestDealList1Async(request)
    End Function
    
    ''' <summary>
    ''' Fills LatestDealList02 as the blocking overload does. The awaited value is the wrapper, so
    ''' the caller reads LatestDealList02Result from it.
    ''' </summary>
    Public Function LatestDealList1Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList021)
        Dim inValue As EmailReaderService.ws.LatestDealList02 = New EmailReaderService.ws.LatestDealList02()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.DealsSearchText = DealsSearchText
        ' Calls through the interface so that the hidden LatestDealList1Async(request) member
        ' carries out the call.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden wrapper member for LatestDealList2, which uses the LatestDealList_1 request and
    ''' LatestDealList_11 reply types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealList2(ByVal request As EmailReaderService.ws.LatestDealList_1) As EmailReaderService.ws.LatestDealList_11 Implements EmailReaderService.ws.wsMainSoap.LatestDealList2
        Return MyBase.Channel.LatestDealList2(request)
    End Function
    
    ''' <summary>
    ''' Thirteen-argument form that adds conDefID after FreeDeals. Besides that, it copies the same
    ''' fields as LatestDealList and returns LatestDealList_1Result.
    ''' </summary>
    Public Function LatestDealList2(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal conDefID As Integer) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.LatestDealList_1 = New EmailReaderService.ws.LatestDealList_1()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.FreeDeals = FreeDeals
        inValue.conDefID = conDefID
        ' Sends the request through the interface to the hidden LatestDealList2(request) member.
        Dim retVal As EmailReaderService.ws.LatestDealList_11 = CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealList2(inValue)
        ' Unwraps the reply and returns only the DataSet.
        Return retVal.LatestDealList_1Result
    End Function
    
    ''' <summary>
    ''' Hidden Task form returning the LatestDealList_11 wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealList2Async(ByVal request As EmailReaderService.ws.LatestDealList_1) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList_11) Implements EmailReaderService.ws.wsMainSoap.LatestDealList2Async
        Return MyBase.Channel.LatestDealList2Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same thirteen-field request and returns the wrapper Task. The DataSet is
    ''' LatestDealList_1Result on the awaited value.
    ''' </summary>
    Public Function LatestDealList2Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal conDefID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList_11)
        Dim inValue As EmailReaderService.ws.LatestDealList_1 = New EmailReaderService.ws.LatestDealList_1()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.FreeDeals = FreeDeals
        inValue.conDefID = conDefID
        ' Sends the request through the interface so that the hidden LatestDealList2Async(request)
        ' member handles it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealList2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden wrapper member for LatestDealList3, which uses the LatestDealList_2 request and
    ''' LatestDealList_21 reply types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealList3(ByVal request As EmailReaderService.ws.LatestDealList_2) As EmailReaderService.ws.LatestDealList_21 Implements EmailReaderService.ws.wsMainSoap.LatestDealList3
        Return MyBase.Channel.LatestDealList3(request)
    End Function
    
    ''' <summary>
    ''' Thirteen-argument form that combines DealsSearchText with conDefID and has no FreeDeals. It
    ''' returns LatestDealList_2Result.
    ''' </summary>
    Public Function LatestDealList3(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal conDefID As Integer) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.LatestDealList_2 = New EmailReaderService.ws.LatestDealList_2()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.DealsSearchText = DealsSearchText
        inValue.conDefID = conDefID
        ' Sends the request through the interface to the hidden LatestDealList3(request) member.
        Dim retVal As EmailReaderService.ws.LatestDealList_21 = CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealList3(inValue)
        ' Returns only the DataSet from the reply wrapper.
        Return retVal.LatestDealList_2Result
    End Function
    
    ''' <summary>
    ''' Hidden Task form returning the LatestDealList_21 wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LatestDealList3Async(ByVal request As EmailReaderService.ws.LatestDealList_2) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList_21) Implements EmailReaderService.ws.wsMainSoap.LatestDealList3Async
        Return MyBase.Channel.LatestDealList3Async(request)
    End Function
    
    ''' <summary>
    ''' Fills LatestDealList_2 and returns the wrapper Task. After awaiting, the caller reads
    ''' LatestDealList_2Result.
    ''' </summary>
    Public Function LatestDealList3Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal conDefID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LatestDealList_21)
        Dim inValue As EmailReaderService.ws.LatestDealList_2 = New EmailReaderService.ws.LatestDealList_2()
        inValue.strDealerCode = strDealerCode
        inValue.DealID = DealID
        inValue.NetworkID = NetworkID
        inValue.ChannelID = ChannelID
        inValue.DealChannelID = DealChannelID
        inValue.ChannelIDList = ChannelIDList
        inValue.Active = Active
        inValue.UseDealerPriceToCost = UseDealerPriceToCost
        inValue.fromSetUp = fromSetUp
        inValue.iSupplierID = iSupplierID
        inValue.AllownonStaffCommission = AllownonStaffCommission
        inValue.DealsSearchText = DealsSearchText
        inValue.conDefID = conDefID
        ' Sends the request through the interface to the hidden LatestDealList3Async(request)
        ' member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LatestDealList3Async(inValue)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet together with a file name and returns the String the service produces. The
    ''' string is passed back as is, with no parsing on this side.
    ''' </summary>
    Public Function FulfilmentOrderReferanceValidation(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal FileName As String) As String Implements EmailReaderService.ws.wsMainSoap.FulfilmentOrderReferanceValidation
        Return MyBase.Channel.FulfilmentOrderReferanceValidation(strDealerCode, ds, FileName)
    End Function
    
    ''' <summary>
    ''' Task(Of String) form of the order reference validation.
    ''' </summary>
    Public Function FulfilmentOrderReferanceValidationAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal FileName As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.FulfilmentOrderReferanceValidationAsync
        Return MyBase.Channel.FulfilmentOrderReferanceValidationAsync(strDealerCode, ds, FileName)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for one FulfilmentOrderID.
    ''' </summary>
    Public Function FulFilmentList(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.FulFilmentList
        Return MyBase.Channel.FulFilmentList(strDealerCode, FulfilmentOrderID)
    End Function
    
    ''' <summary>
    ''' Task form of FulFilmentList.
    ''' </summary>
    Public Function FulFilmentListAsync(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.FulFilmentListAsync
        Return MyBase.Channel.FulFilmentListAsync(strDealerCode, FulfilmentOrderID)
    End Function
    
    ''' <summary>
    ''' Forwards six search arguments in order, including a date range and a status. Fromdate and
    ''' Todate are sent as given, and nothing here checks that Fromdate is not later than Todate.
    ''' </summary>
    Public Function FulFilmentListForSeach(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.FulFilmentListForSeach
        Return MyBase.Channel.FulFilmentListForSeach(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef)
    End Function
    
    ''' <summary>
    ''' Task form of the fulfilment search with the same six arguments.
    ''' </summary>
    Public Function FulFilmentListForSeachAsync(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.FulFilmentListForSeachAsync
        Return MyBase.Channel.FulFilmentListForSeachAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef)
    End Function
    
    ''' <summary>
    ''' Adds DealerName as a seventh search argument. Otherwise the arguments and their order match
    ''' FulFilmentListForSeach.
    ''' </summary>
    Public Function FulFilmentListForSeachwithDealerName(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String, ByVal DealerName As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.FulFilmentListForSeachwithDealerName
        Return MyBase.Channel.FulFilmentListForSeachwithDealerName(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, DealerName)
    End Function
    
    ''' <summary>
    ''' Task form of the fulfilment search with a dealer name.
    ''' </summary>
    Public Function FulFilmentListForSeachwithDealerNameAsync(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String, ByVal DealerName As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.FulFilmentListForSeachwithDealerNameAsync
        Return MyBase.Channel.FulFilmentListForSeachwithDealerNameAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, DealerName)
    End Function
    
    ''' <summary>
    ''' Saves a fulfilment DataSet and returns an Integer from the service. The dealer code comes
    ''' first, as in SaveDeals.
    ''' </summary>
    Public Function FulFilmentSave(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Integer Implements EmailReaderService.ws.wsMainSoap.FulFilmentSave
        Return MyBase.Channel.FulFilmentSave(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Task(Of Integer) form of FulFilmentSave.
    ''' </summary>
    Public Function FulFilmentSaveAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.FulFilmentSaveAsync
        Return MyBase.Channel.FulFilmentSaveAsync(strDealerCode, ds)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for the sale orders of one FulfilmentOrderID.
    ''' </summary>
    Public Function FulFilmentSaleOrderList(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.FulFilmentSaleOrderList
        Return MyBase.Channel.FulFilmentSaleOrderList(strDealerCode, FulfilmentOrderID)
    End Function
    
    ''' <summary>
    ''' Task form of FulFilmentSaleOrderList.
    ''' </summary>
    Public Function FulFilmentSaleOrderListAsync(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.FulFilmentSaleOrderListAsync
        Return MyBase.Channel.FulFilmentSaleOrderListAsync(strDealerCode, FulfilmentOrderID)
    End Function
    
    ''' <summary>
    ''' Hidden wrapper member for SelfbillSearch, reached only through the interface cast in the
    ''' overloads below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SelfbillSearch(ByVal request As EmailReaderService.ws.SelfbillSearchRequest) As EmailReaderService.ws.SelfbillSearchResponse Implements EmailReaderService.ws.wsMainSoap.SelfbillSearch
        Return MyBase.Channel.SelfbillSearch(request)
    End Function
    
    ''' <summary>
    ''' Packs seven search values into a SelfbillSearchRequest and returns the raw bytes in
    ''' SelfbillSearchResult. The byte array is not decoded here.
    ''' </summary>
    Public Function SelfbillSearch(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal iDealerCategoryID As Integer, ByVal strDealerIDs As String, ByVal strSelfBillReferance As String, ByVal bShowAll As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SelfbillSearchRequest = New EmailReaderService.ws.SelfbillSearchRequest()
        inValue.strDealerCode = strDealerCode
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.iDealerCategoryID = iDealerCategoryID
        inValue.strDealerIDs = strDealerIDs
        inValue.strSelfBillReferance = strSelfBillReferance
        inValue.bShowAll = bShowAll
        ' The interface cast sends the request to the hidden SelfbillSearch(request) member; the
        ' argument type keeps it from resolving back to this overload.
        Dim retVal As EmailReaderService.ws.SelfbillSearchResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SelfbillSearch(inValue)
        ' Keeps only the byte array and drops the rest of the reply.
        Return retVal.SelfbillSearchResult
    End Function
    
    ''' <summary>
    ''' Hidden Task form returning the SelfbillSearchResponse wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SelfbillSearchAsync(ByVal request As EmailReaderService.ws.SelfbillSearchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfbillSearchResponse) Implements EmailReaderService.ws.wsMainSoap.SelfbillSearchAsync
        Return MyBase.Channel.SelfbillSearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request, but the awaited value is the SelfbillSearchResponse wrapper.
    ''' Callers take SelfbillSearchResult from it.
    ''' </summary>
    Public Function SelfbillSearchAsync(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal iDealerCategoryID As Integer, ByVal strDealerIDs As String, ByVal strSelfBillReferance As String, ByVal bShowAll As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SelfbillSearchResponse)
        Dim inValue As EmailReaderService.ws.SelfbillSearchRequest = New EmailReaderService.ws.SelfbillSearchRequest()
        inValue.strDealerCode = strDealerCode
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.iDealerCategoryID = iDealerCategoryID
        inValue.strDealerIDs = strDealerIDs
        inValue.strSelfBillReferance = strSelfBillReferance
        inValue.bShowAll = bShowAll
        ' Sends the request through the interface to the hidden SelfbillSearchAsync(request)
        ' member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SelfbillSearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for one SelfBillID and a cut-off date.
    ''' </summary>
    Public Function SelfBillTablesList(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal cutoffdate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillTablesList
        Return MyBase.Channel.SelfBillTablesList(strDealerCode, SelfBillID, cutoffdate)
    End Function
    
    ''' <summary>
    ''' Task form of SelfBillTablesList.
    ''' </summary>
    Public Function SelfBillTablesListAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal cutoffdate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillTablesListAsync
        Return MyBase.Channel.SelfBillTablesListAsync(strDealerCode, SelfBillID, cutoffdate)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for a cut-off date. The IgnoreDate flag is passed along
    ''' unchanged, and any effect it has on CutOffDate is decided by the service.
    ''' </summary>
    Public Function SearchSelfInvoicesForPeriod(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForPeriod
        Return MyBase.Channel.SearchSelfInvoicesForPeriod(strDealerCode, CutOffDate, IgnoreDate)
    End Function
    
    ''' <summary>
    ''' Task form of SearchSelfInvoicesForPeriod.
    ''' </summary>
    Public Function SearchSelfInvoicesForPeriodAsync(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForPeriodAsync
        Return MyBase.Channel.SearchSelfInvoicesForPeriodAsync(strDealerCode, CutOffDate, IgnoreDate)
    End Function
    
    ''' <summary>
    ''' Hidden wrapper member behind SearchSelfInvoicesForPeriod1. Its request type is
    ''' SearchSelfInvoicesForPeriodWithDealerIds, so it maps to a different contract operation from
    ''' the flat three-argument SearchSelfInvoicesForPeriod.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchSelfInvoicesForPeriod1(ByVal request As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds) As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds1 Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForPeriod1
        Return MyBase.Channel.SearchSelfInvoicesForPeriod1(request)
    End Function
    
    ''' <summary>
    ''' Copies seven values, among them the DealerIDs string and two flags, into the request and
    ''' returns the byte array from the reply. The flags travel as given, and nothing on this side
    ''' combines them.
    ''' </summary>
    Public Function SearchSelfInvoicesForPeriod1(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds = New EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds()
        inValue.strDealerCode = strDealerCode
        inValue.CutOffDate = CutOffDate
        inValue.IgnoreDate = IgnoreDate
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.WithoutSourceTables = WithoutSourceTables
        ' Sends the request through the interface to the hidden
        ' SearchSelfInvoicesForPeriod1(request) member.
        Dim retVal As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds1 = CType(Me,EmailReaderService.ws.wsMainSoap).SearchSelfInvoicesForPeriod1(inValue)
        ' Returns only SearchSelfInvoicesForPeriodWithDealerIdsResult, as bytes.
        Return retVal.SearchSelfInvoicesForPeriodWithDealerIdsResult
    End Function
    
    ''' <summary>
    ''' Hidden Task form returning the SearchSelfInvoicesForPeriodWithDealerIds1 wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchSelfInvoicesForPeriod1Async(ByVal request As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds1) Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForPeriod1Async
        Return MyBase.Channel.SearchSelfInvoicesForPeriod1Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same seven-field request and returns the wrapper Task, from which the caller
    ''' reads the byte result after awaiting.
    ''' </summary>
    Public Function SearchSelfInvoicesForPeriod1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds1)
        Dim inValue As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds = New EmailReaderService.ws.SearchSelfInvoicesForPeriodWithDealerIds()
        inValue.strDealerCode = strDealerCode
        inValue.CutOffDate = CutOffDate
        inValue.IgnoreDate = IgnoreDate
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.CalledFromSelfBill = CalledFromSelfBill
        inValue.WithoutSourceTables = WithoutSourceTables
        ' Sends the request through the interface to the hidden
        ' SearchSelfInvoicesForPeriod1Async(request) member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SearchSelfInvoicesForPeriod1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Sends a SearchSelfInvoicesForPeriodWithRange request and returns its reply wrapper as is. No
    ''' flat overload builds this request here, so a caller creates and fills it and invokes this
    ''' member, or calls through a wsMainSoap reference.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SearchSelfInvoicesForPeriod2(ByVal request As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange) As EmailReaderService.ws.SearchSelfInvoicesForPeriodWithRange1 Implements EmailReaderService.ws.wsMainSoap.SearchSelfInvoicesForPeriod2
        Return MyBase.Channel.SearchSelfInvoicesForPeriod2(request)
    End Function
    
End Class
