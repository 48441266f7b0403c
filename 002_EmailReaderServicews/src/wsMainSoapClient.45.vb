
' Forwards calls to the wsMainSoap SOAP service through the WCF channel that ClientBase creates
' and owns, so each member is a thin client-side pass-through to one endpoint. Most operations
' come as a pair: a blocking method and a Task-returning Async twin. Both hand their arguments to
' MyBase.Channel unchanged, and the Async form returns the channel's task without awaiting it. A
' few operations whose contract uses request and response message objects also get flattened
' overloads. These fill a new request object from plain parameters and then call the interface
' member through a cast of Me, which reaches the overload carrying the Implements clause. Apart
' from the request-object overloads, every method takes a strDealerCode string and passes it on
' without any local check.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Returns the channel's task directly, so the SOAP call is already started when this returns.
    ''' Any transport error, timeout or service fault surfaces when the task is awaited, not here.
    ''' bFuture and bCheckExistance are declared as Integer, not Boolean, and are sent as the
    ''' numbers given.
    ''' </summary>
    Public Function HandSetTariffCashBackListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCashBackListAsync
        Return MyBase.Channel.HandSetTariffCashBackListAsync(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the whole DataSet of changes in one SOAP message. The reply is typed only as Object,
    ''' so callers have to cast it themselves. Its runtime type is whatever the reply deserializes
    ''' to.
    ''' </summary>
    Public Function HandSetTariffCashBackSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCashBackSave
        Return MyBase.Channel.HandSetTariffCashBackSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of the cash-back save. The Task(Of Object) result carries the same untyped reply,
    ''' and errors appear only when the task is awaited.
    ''' </summary>
    Public Function HandSetTariffCashBackSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCashBackSaveAsync
        Return MyBase.Channel.HandSetTariffCashBackSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Blocks the calling thread until the reply arrives or the binding's send timeout elapses. WCF
    ''' exceptions for faults and transport failures are thrown from this call. Compared with the
    ''' cash-back list, iServiceProviderID sits between the tariff ID and the effective date.
    ''' Arguments are positional, so their order must match the contract interface.
    ''' </summary>
    Public Function HandsetTariffCommissionList(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal iServiceProviderID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCommissionList
        Return MyBase.Channel.HandsetTariffCommissionList(iHandSetID, iTarrifID, iServiceProviderID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the commission list. It takes the same seven positional arguments in
    ''' the same order, with the two Integer flags passed through as given.
    ''' </summary>
    Public Function HandsetTariffCommissionListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal iServiceProviderID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCommissionListAsync
        Return MyBase.Channel.HandsetTariffCommissionListAsync(iHandSetID, iTarrifID, iServiceProviderID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike HandSetTariffCommissionSave, this variant takes no bNewSupplier flag, only the change
    ''' set and dealer code. The untyped Object reply is returned as received.
    ''' </summary>
    Public Function HandSetTariffCommissionSaveForSynchronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionSaveForSynchronizing
        Return MyBase.Channel.HandSetTariffCommissionSaveForSynchronizing(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the synchronizing save; the Task(Of Object) needs the same cast by the caller
    ''' once it completes.
    ''' </summary>
    Public Function HandSetTariffCommissionSaveForSynchronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionSaveForSynchronizingAsync
        Return MyBase.Channel.HandSetTariffCommissionSaveForSynchronizingAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bNewSupplier is a real Boolean here, while the list calls use Integer for their b-prefixed
    ''' values. These types are fixed by the wsMainSoap interface, so changing them here alone would
    ''' break the Implements clause.
    ''' </summary>
    Public Function HandSetTariffCommissionSave(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionSave
        Return MyBase.Channel.HandSetTariffCommissionSave(dsChanges, bNewSupplier, strDealerCode)
    End Function
    
    Public Function HandSetTariffCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionSaveAsync
        Return MyBase.Channel.HandSetTariffCommissionSaveAsync(dsChanges, bNewSupplier, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The delete is keyed by handset, tariff, service provider, country and effective date.
    ''' Country appears here but not in the commission list call. The tariff parameter is spelled
    ''' iTariffID here and iTarrifID in the list calls, and only the position matters to the
    ''' channel. The service's Boolean is returned unchanged.
    ''' </summary>
    Public Function HandSetTariffCommissionDelete(ByVal iHandSetID As Integer, ByVal iTariffID As Integer, ByVal iServiceProviderID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionDelete
        Return MyBase.Channel.HandSetTariffCommissionDelete(iHandSetID, iTariffID, iServiceProviderID, iCountryID, dtEffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Boolean) twin of the delete, taking the same six arguments in the same order.
    ''' </summary>
    Public Function HandSetTariffCommissionDeleteAsync(ByVal iHandSetID As Integer, ByVal iTariffID As Integer, ByVal iServiceProviderID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.HandSetTariffCommissionDeleteAsync
        Return MyBase.Channel.HandSetTariffCommissionDeleteAsync(iHandSetID, iTariffID, iServiceProviderID, iCountryID, dtEffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iTitleID is sent as given. Nothing here treats zero or negative IDs specially, so any such
    ''' meaning lives in the service.
    ''' </summary>
    Public Function TitleList(ByVal iTitleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TitleList
        Return MyBase.Channel.TitleList(iTitleID, strDealerCode)
    End Function
    
    Public Function TitleListAsync(ByVal iTitleID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TitleListAsync
        Return MyBase.Channel.TitleListAsync(iTitleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the tariff saves above, which return Object, this save returns a typed DataSet reply.
    ''' </summary>
    Public Function TitleSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TitleSave
        Return MyBase.Channel.TitleSave(dsChanges, strDealerCode)
    End Function
    
    Public Function TitleSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TitleSaveAsync
        Return MyBase.Channel.TitleSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, so the reply is not filtered by any ID passed from this client.
    ''' </summary>
    Public Function SiteCategoryList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteCategoryList
        Return MyBase.Channel.SiteCategoryList(strDealerCode)
    End Function
    
    Public Function SiteCategoryListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteCategoryListAsync
        Return MyBase.Channel.SiteCategoryListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the change set and returns the DataSet reply. The caller's DataSet object is not
    ''' modified by this method itself; any refreshed data comes only through the return value.
    ''' </summary>
    Public Function SiteCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteCategorySave
        Return MyBase.Channel.SiteCategorySave(dsChanges, strDealerCode)
    End Function
    
    Public Function SiteCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteCategorySaveAsync
        Return MyBase.Channel.SiteCategorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same signature as SiteList below. The two differ only in which service operation the
    ''' channel invokes, so swapping them compiles silently.
    ''' </summary>
    Public Function ActiveSiteList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ActiveSiteList
        Return MyBase.Channel.ActiveSiteList(iSiteID, strDealerCode)
    End Function
    
    Public Function ActiveSiteListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ActiveSiteListAsync
        Return MyBase.Channel.ActiveSiteListAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Plain site list keyed by iSiteID. Compare ActiveSiteList, which takes identical arguments
    ''' but calls a different operation.
    ''' </summary>
    Public Function SiteList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteList
        Return MyBase.Channel.SiteList(iSiteID, strDealerCode)
    End Function
    
    Public Function SiteListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteListAsync
        Return MyBase.Channel.SiteListAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards iSiteID and the dealer code to the integration list operation and returns its
    ''' DataSet.
    ''' </summary>
    Public Function SiteIntegrationList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteIntegrationList
        Return MyBase.Channel.SiteIntegrationList(iSiteID, strDealerCode)
    End Function
    
    Public Function SiteIntegrationListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteIntegrationListAsync
        Return MyBase.Channel.SiteIntegrationListAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter is named SiteID without the i prefix used elsewhere. Only its position is
    ''' significant to the channel call.
    ''' </summary>
    Public Function SiteDefultList(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteDefultList
        Return MyBase.Channel.SiteDefultList(SiteID, strDealerCode)
    End Function
    
    Public Function SiteDefultListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteDefultListAsync
        Return MyBase.Channel.SiteDefultListAsync(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two-key list by site and channel. For the variant that also carries iAllChannel, see
    ''' SiteChannelList1 below.
    ''' </summary>
    Public Function SiteChannelList(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteChannelList
        Return MyBase.Channel.SiteChannelList(iSiteID, iChannelID, strDealerCode)
    End Function
    
    Public Function SiteChannelListAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteChannelListAsync
        Return MyBase.Channel.SiteChannelListAsync(iSiteID, iChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of SiteChannelList1. The Advanced editor-browsable state hides it in
    ''' editors set to hide advanced members, so callers normally see the flattened overload
    ''' instead.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SiteChannelList1(ByVal request As EmailReaderService.ws.AllSiteChannelList) As EmailReaderService.ws.AllSiteChannelList1 Implements EmailReaderService.ws.wsMainSoap.SiteChannelList1
        ' This is the member the interface maps SiteChannelList1 to. Both the cast in the
        ' flattened overload and any call through a wsMainSoap reference end here, and the request
        ' object is sent as is.
        Return MyBase.Channel.SiteChannelList1(request)
    End Function
    
    Public Function SiteChannelList1(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer) As System.Data.DataSet
        ' A new request object is built on every call, so concurrent calls on this client do not
        ' share request state.
        Dim inValue As EmailReaderService.ws.AllSiteChannelList = New EmailReaderService.ws.AllSiteChannelList()
        inValue.iSiteID = iSiteID
        inValue.iChannelID = iChannelID
        inValue.strDealerCode = strDealerCode
        ' iAllChannel is the one argument this call has beyond SiteChannelList. It is copied
        ' unchanged into the request.
        inValue.iAllChannel = iAllChannel
        ' The cast to the interface dispatches to the request-object overload above. That overload
        ' makes the single channel call for this operation.
        Dim retVal As EmailReaderService.ws.AllSiteChannelList1 = CType(Me,EmailReaderService.ws.wsMainSoap).SiteChannelList1(inValue)
        ' Unwraps AllSiteChannelListResult so the caller gets a DataSet, the same shape as the
        ' other list calls.
        Return retVal.AllSiteChannelListResult
    End Function
    
    ''' <summary>
    ''' Advanced-state request-object Async form. The flattened Async overload below calls it
    ''' through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SiteChannelList1Async(ByVal request As EmailReaderService.ws.AllSiteChannelList) As System.Threading.Tasks.Task(Of EmailReaderService.ws.AllSiteChannelList1) Implements EmailReaderService.ws.wsMainSoap.SiteChannelList1Async
        ' Returns the channel's task for the whole response message, unchanged.
        Return MyBase.Channel.SiteChannelList1Async(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous flattened overload, this returns a task of the whole
    ''' AllSiteChannelList1 response. Awaiting code must read AllSiteChannelListResult itself to get
    ''' the DataSet.
    ''' </summary>
    Public Function SiteChannelList1Async(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.AllSiteChannelList1)
        Dim inValue As EmailReaderService.ws.AllSiteChannelList = New EmailReaderService.ws.AllSiteChannelList()
        inValue.iSiteID = iSiteID
        inValue.iChannelID = iChannelID
        inValue.strDealerCode = strDealerCode
        inValue.iAllChannel = iAllChannel
        ' Dispatches through the interface to the request-object Async overload. The request is
        ' already fully filled at this point.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SiteChannelList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the site-channel change set and returns the DataSet reply from the service.
    ''' </summary>
    Public Function SiteChannelSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteChannelSave
        Return MyBase.Channel.SiteChannelSave(dsChanges, strDealerCode)
    End Function
    
    Public Function SiteChannelSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteChannelSaveAsync
        Return MyBase.Channel.SiteChannelSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Site ID, code and name are sent together, and the Boolean answer comes entirely from the
    ''' service. Nothing is compared locally.
    ''' </summary>
    Public Function CheckSiteName(ByVal iSiteID As Integer, ByVal strSiteCode As String, ByVal strSiteName As String, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckSiteName
        Return MyBase.Channel.CheckSiteName(iSiteID, strSiteCode, strSiteName, strDealerCode)
    End Function
    
    Public Function CheckSiteNameAsync(ByVal iSiteID As Integer, ByVal strSiteCode As String, ByVal strSiteName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckSiteNameAsync
        Return MyBase.Channel.CheckSiteNameAsync(iSiteID, strSiteCode, strSiteName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single-site fetch by iSiteID, returned as the service's DataSet.
    ''' </summary>
    Public Function SiteData(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteData
        Return MyBase.Channel.SiteData(iSiteID, strDealerCode)
    End Function
    
    Public Function SiteDataAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteDataAsync
        Return MyBase.Channel.SiteDataAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter is named dsSite rather than dsChanges. Whatever the DataSet holds is
    ''' serialized and sent whole.
    ''' </summary>
    Public Function SiteSave(ByVal dsSite As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteSave
        Return MyBase.Channel.SiteSave(dsSite, strDealerCode)
    End Function
    
    Public Function SiteSaveAsync(ByVal dsSite As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteSaveAsync
        Return MyBase.Channel.SiteSaveAsync(dsSite, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Like SiteSave, but iSiteID travels alongside the DataSet as a separate argument.
    ''' </summary>
    Public Function SiteDetailSave(ByVal dsSite As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteDetailSave
        Return MyBase.Channel.SiteDetailSave(dsSite, iSiteID, strDealerCode)
    End Function
    
    Public Function SiteDetailSaveAsync(ByVal dsSite As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteDetailSaveAsync
        Return MyBase.Channel.SiteDetailSaveAsync(dsSite, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the location ID and returns the service's Boolean. No delete call is made from this
    ''' method.
    ''' </summary>
    Public Function LocationDeleteValidate(ByVal iLocationID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.LocationDeleteValidate
        Return MyBase.Channel.LocationDeleteValidate(iLocationID, strDealerCode)
    End Function
    
    Public Function LocationDeleteValidateAsync(ByVal iLocationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.LocationDeleteValidateAsync
        Return MyBase.Channel.LocationDeleteValidateAsync(iLocationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the site-type DataSet.
    ''' </summary>
    Public Function SiteType(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteType
        Return MyBase.Channel.SiteType(strDealerCode)
    End Function
    
    Public Function SiteTypeAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteTypeAsync
        Return MyBase.Channel.SiteTypeAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' sSiteName, iSearchOpt and ActiveOnly are passed without trimming or range checks. Matching
    ''' rules are entirely on the service side.
    ''' </summary>
    Public Function SiteSearch(ByVal iCountryID As Integer, ByVal iRegionID As Integer, ByVal sSiteName As String, ByVal iSearchOpt As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteSearch
        Return MyBase.Channel.SiteSearch(iCountryID, iRegionID, sSiteName, iSearchOpt, ActiveOnly, strDealerCode)
    End Function
    
    Public Function SiteSearchAsync(ByVal iCountryID As Integer, ByVal iRegionID As Integer, ByVal sSiteName As String, ByVal iSearchOpt As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteSearchAsync
        Return MyBase.Channel.SiteSearchAsync(iCountryID, iRegionID, sSiteName, iSearchOpt, ActiveOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unfiltered location list for a site. For the variant with Boolean filters, see
    ''' SiteLocationList1.
    ''' </summary>
    Public Function SiteLocationList(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteLocationList
        Return MyBase.Channel.SiteLocationList(SiteID, strDealerCode)
    End Function
    
    Public Function SiteLocationListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteLocationListAsync
        Return MyBase.Channel.SiteLocationListAsync(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced-state request-object form. The flattened overload below fills the request and calls
    ''' this member through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SiteLocationList1(ByVal request As EmailReaderService.ws.SiteLocationListByOption) As EmailReaderService.ws.SiteLocationListByOption1 Implements EmailReaderService.ws.wsMainSoap.SiteLocationList1
        ' The interface maps SiteLocationList1 here, so this is where the single channel call for
        ' the filtered list happens.
        Return MyBase.Channel.SiteLocationList1(request)
    End Function
    
    ''' <summary>
    ''' Flattened overload taking four Boolean filters plus the site and dealer code. It exists
    ''' outside the interface and returns the unwrapped DataSet.
    ''' </summary>
    Public Function SiteLocationList1(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SiteLocationListByOption = New EmailReaderService.ws.SiteLocationListByOption()
        ' Each argument is copied into the request field of the same name. Nothing is sent until
        ' the dispatch below, so the order of these assignments has no effect.
        inValue.SiteID = SiteID
        inValue.bActiveOnly = bActiveOnly
        inValue.bDefaultOnly = bDefaultOnly
        inValue.bDefaultReturnOnly = bDefaultReturnOnly
        inValue.bSaleOnly = bSaleOnly
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the request-object overload, which performs the
        ' channel call.
        Dim retVal As EmailReaderService.ws.SiteLocationListByOption1 = CType(Me,EmailReaderService.ws.wsMainSoap).SiteLocationList1(inValue)
        ' Only SiteLocationListByOptionResult is returned. Any other member of the response object
        ' is dropped.
        Return retVal.SiteLocationListByOptionResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SiteLocationList1Async(ByVal request As EmailReaderService.ws.SiteLocationListByOption) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SiteLocationListByOption1) Implements EmailReaderService.ws.wsMainSoap.SiteLocationList1Async
        ' Returns the channel's task for the full response message without awaiting it.
        Return MyBase.Channel.SiteLocationList1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the whole SiteLocationListByOption1 response, not the DataSet. Callers
    ''' await it and then read SiteLocationListByOptionResult.
    ''' </summary>
    Public Function SiteLocationList1Async(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SiteLocationListByOption1)
        Dim inValue As EmailReaderService.ws.SiteLocationListByOption = New EmailReaderService.ws.SiteLocationListByOption()
        inValue.SiteID = SiteID
        inValue.bActiveOnly = bActiveOnly
        inValue.bDefaultOnly = bDefaultOnly
        inValue.bDefaultReturnOnly = bDefaultReturnOnly
        inValue.bSaleOnly = bSaleOnly
        inValue.strDealerCode = strDealerCode
        ' Same interface dispatch as the synchronous overload, but through the Async
        ' request-object member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SiteLocationList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the location change set together with the owning SiteID and returns the DataSet reply.
    ''' </summary>
    Public Function SiteLocationSave(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteLocationSave
        Return MyBase.Channel.SiteLocationSave(dsChanges, SiteID, strDealerCode)
    End Function
    
    Public Function SiteLocationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteLocationSaveAsync
        Return MyBase.Channel.SiteLocationSaveAsync(dsChanges, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's String as is. Whether it can be empty or Nothing depends on the reply,
    ''' and no default is substituted here.
    ''' </summary>
    Public Function SiteVatRegistrationNumber(ByVal iSiteID As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.SiteVatRegistrationNumber
        Return MyBase.Channel.SiteVatRegistrationNumber(iSiteID, strDealerCode)
    End Function
    
    Public Function SiteVatRegistrationNumberAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.SiteVatRegistrationNumberAsync
        Return MyBase.Channel.SiteVatRegistrationNumberAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Targets for one site and channel in the year given by iYear.
    ''' </summary>
    Public Function SiteChannelTargetList(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteChannelTargetList
        Return MyBase.Channel.SiteChannelTargetList(iSiteID, iChannelID, iYear, strDealerCode)
    End Function
    
    Public Function SiteChannelTargetListAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteChannelTargetListAsync
        Return MyBase.Channel.SiteChannelTargetListAsync(iSiteID, iChannelID, iYear, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Note the parameter order: year first, then iSiteChannelID, unlike SiteChannelTargetList,
    ''' which puts the IDs before the year.
    ''' </summary>
    Public Function SiteChannelTargetListWithSiteNames(ByVal iYear As Integer, ByVal iSiteChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteChannelTargetListWithSiteNames
        Return MyBase.Channel.SiteChannelTargetListWithSiteNames(iYear, iSiteChannelID, strDealerCode)
    End Function
    
    Public Function SiteChannelTargetListWithSiteNamesAsync(ByVal iYear As Integer, ByVal iSiteChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteChannelTargetListWithSiteNamesAsync
        Return MyBase.Channel.SiteChannelTargetListWithSiteNamesAsync(iYear, iSiteChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the site-channel target DataSet and returns the DataSet reply.
    ''' </summary>
    Public Function SiteChannelTargetSave(ByVal dsSiteChannelTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteChannelTargetSave
        Return MyBase.Channel.SiteChannelTargetSave(dsSiteChannelTarget, strDealerCode)
    End Function
    
    Public Function SiteChannelTargetSaveAsync(ByVal dsSiteChannelTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteChannelTargetSaveAsync
        Return MyBase.Channel.SiteChannelTargetSaveAsync(dsSiteChannelTarget, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists targets for one site by iSiteID and returns the service's DataSet.
    ''' </summary>
    Public Function SiteTargetList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteTargetList
        Return MyBase.Channel.SiteTargetList(iSiteID, strDealerCode)
    End Function
    
    Public Function SiteTargetListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteTargetListAsync
        Return MyBase.Channel.SiteTargetListAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the site target DataSet and returns the service's DataSet reply.
    ''' </summary>
    Public Function SiteTargetSave(ByVal dsSiteTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteTargetSave
        Return MyBase.Channel.SiteTargetSave(dsSiteTarget, strDealerCode)
    End Function
    
    Public Function SiteTargetSaveAsync(ByVal dsSiteTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteTargetSaveAsync
        Return MyBase.Channel.SiteTargetSaveAsync(dsSiteTarget, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the working-day DataSet from the service.
    ''' </summary>
    Public Function WorkigDayList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkigDayList
        Return MyBase.Channel.WorkigDayList(strDealerCode)
    End Function
    
    Public Function WorkigDayListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkigDayListAsync
        Return MyBase.Channel.WorkigDayListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' All four DataSets are serialized into a single SOAP message with the year and channel. The
    ''' whole message must fit the binding's size quotas, and it either succeeds or fails as one
    ''' call.
    ''' </summary>
    Public Function TargetSave(ByVal dsCompanyTargets As System.Data.DataSet, ByVal dsSiteTargets As System.Data.DataSet, ByVal dsEmployeeTargets As System.Data.DataSet, ByVal dsWorkingDays As System.Data.DataSet, ByVal iYear As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TargetSave
        Return MyBase.Channel.TargetSave(dsCompanyTargets, dsSiteTargets, dsEmployeeTargets, dsWorkingDays, iYear, iChannelID, strDealerCode)
    End Function
    
    Public Function TargetSaveAsync(ByVal dsCompanyTargets As System.Data.DataSet, ByVal dsSiteTargets As System.Data.DataSet, ByVal dsEmployeeTargets As System.Data.DataSet, ByVal dsWorkingDays As System.Data.DataSet, ByVal iYear As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TargetSaveAsync
        Return MyBase.Channel.TargetSaveAsync(dsCompanyTargets, dsSiteTargets, dsEmployeeTargets, dsWorkingDays, iYear, iChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter Today hides Microsoft.VisualBasic's Today within this method, so the date sent
    ''' is whatever the caller supplies, not the local clock.
    ''' </summary>
    Public Function DashBoardList(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DashBoardList
        Return MyBase.Channel.DashBoardList(Today, iLogedInEmployeeID, strDealerCode)
    End Function
    
    Public Function DashBoardListAsync(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DashBoardListAsync
        Return MyBase.Channel.DashBoardListAsync(Today, iLogedInEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' As with DashBoardList, Today here is the caller's value, sent along with the employee and
    ''' site IDs.
    ''' </summary>
    Public Function EmployeePerformance(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeePerformance
        Return MyBase.Channel.EmployeePerformance(Today, iLogedInEmployeeID, iSiteID, strDealerCode)
    End Function
    
    Public Function EmployeePerformanceAsync(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeePerformanceAsync
        Return MyBase.Channel.EmployeePerformanceAsync(Today, iLogedInEmployeeID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the stage DataSet.
    ''' </summary>
    Public Function StageList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StageList
        Return MyBase.Channel.StageList(strDealerCode)
    End Function
    
    Public Function StageListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StageListAsync
        Return MyBase.Channel.StageListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the channel DataSet.
    ''' </summary>
    Public Function ChannelList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ChannelList
        Return MyBase.Channel.ChannelList(strDealerCode)
    End Function
    
    Public Function ChannelListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ChannelListAsync
        Return MyBase.Channel.ChannelListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the channel change set and returns the DataSet reply.
    ''' </summary>
    Public Function ChannelSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ChannelSave
        Return MyBase.Channel.ChannelSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ChannelSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ChannelSaveAsync
        Return MyBase.Channel.ChannelSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A Sub with no return value. A caller learns of success only by the absence of an exception
    ''' from the channel.
    ''' </summary>
    Public Sub ChannelTermsAndConditionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.ChannelTermsAndConditionSave
        MyBase.Channel.ChannelTermsAndConditionSave(dsChanges, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Returns a plain Task. Awaiting it either completes or throws, and no value is produced.
    ''' </summary>
    Public Function ChannelTermsAndConditionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.ChannelTermsAndConditionSaveAsync
        Return MyBase.Channel.ChannelTermsAndConditionSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Despatch, sale order and invoice IDs are sent together in this order. Which combination
    ''' selects the data is decided by the service.
    ''' </summary>
    Public Function DocumentPrintLoadData(ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DocumentPrintLoadData
        Return MyBase.Channel.DocumentPrintLoadData(DespatchID, SaleOrderID, InvoiceID, strDealerCode)
    End Function
    
    Public Function DocumentPrintLoadDataAsync(ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DocumentPrintLoadDataAsync
        Return MyBase.Channel.DocumentPrintLoadDataAsync(DespatchID, SaleOrderID, InvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dWeight is a Double and goes with the pending-printing flag to the service. The Boolean
    ''' reply is returned unchanged.
    ''' </summary>
    Public Function SaleDispatchesDocumentPrintingUpdate(ByVal DespatchID As Integer, ByVal bPendingDocumentPrinting As Boolean, ByVal dWeight As Double, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleDispatchesDocumentPrintingUpdate
        Return MyBase.Channel.SaleDispatchesDocumentPrintingUpdate(DespatchID, bPendingDocumentPrinting, dWeight, strDealerCode)
    End Function
    
    Public Function SaleDispatchesDocumentPrintingUpdateAsync(ByVal DespatchID As Integer, ByVal bPendingDocumentPrinting As Boolean, ByVal dWeight As Double, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleDispatchesDocumentPrintingUpdateAsync
        Return MyBase.Channel.SaleDispatchesDocumentPrintingUpdateAsync(DespatchID, bPendingDocumentPrinting, dWeight, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the confirmation DataSet from the service.
    ''' </summary>
    Public Function DespatchDetailConfirmationList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchDetailConfirmationList
        Return MyBase.Channel.DespatchDetailConfirmationList(strDealerCode)
    End Function
    
    Public Function DespatchDetailConfirmationListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchDetailConfirmationListAsync
        Return MyBase.Channel.DespatchDetailConfirmationListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet and the employee ID, and returns the service's Boolean result.
    ''' </summary>
    Public Function OrderDespatchConfirmationUpdate(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.OrderDespatchConfirmationUpdate
        Return MyBase.Channel.OrderDespatchConfirmationUpdate(ds, EmpId, strDealerCode)
    End Function
    
    Public Function OrderDespatchConfirmationUpdateAsync(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.OrderDespatchConfirmationUpdateAsync
        Return MyBase.Channel.OrderDespatchConfirmationUpdateAsync(ds, EmpId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as the confirmation update, but the reply is a DataSet rather than a Boolean.
    ''' </summary>
    Public Function UpdateDespatchTrakingNo(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UpdateDespatchTrakingNo
        Return MyBase.Channel.UpdateDespatchTrakingNo(ds, EmpId, strDealerCode)
    End Function
    
    Public Function UpdateDespatchTrakingNoAsync(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UpdateDespatchTrakingNoAsync
        Return MyBase.Channel.UpdateDespatchTrakingNoAsync(ds, EmpId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' intDespatchMethodID is passed as given. Any special meaning of a particular ID value is
    ''' defined by the service.
    ''' </summary>
    Public Function DespatchMethodList(ByVal intDespatchMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchMethodList
        Return MyBase.Channel.DespatchMethodList(intDespatchMethodID, strDealerCode)
    End Function
    
    Public Function DespatchMethodListAsync(ByVal intDespatchMethodID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchMethodListAsync
        Return MyBase.Channel.DespatchMethodListAsync(intDespatchMethodID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the despatch-method change set and returns the DataSet reply.
    ''' </summary>
    Public Function DespatchMethodSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchMethodSave
        Return MyBase.Channel.DespatchMethodSave(dsChanges, strDealerCode)
    End Function
    
    Public Function DespatchMethodSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchMethodSaveAsync
        Return MyBase.Channel.DespatchMethodSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A Sub with no reply value. Failures surface only as exceptions thrown by the channel call.
    ''' </summary>
    Public Sub DespatchStatusUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.DespatchStatusUpdate
        MyBase.Channel.DespatchStatusUpdate(dsChanges, strDealerCode)
    End Sub
    
    Public Function DespatchStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.DespatchStatusUpdateAsync
        Return MyBase.Channel.DespatchStatusUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced-state request-object form of DespatchStatusUpdate1. Unlike DespatchStatusUpdate, it
    ''' also carries iDespatchStatusID in the request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchStatusUpdate1(ByVal request As EmailReaderService.ws.DespatchStatusUpdateCustomerReceived) As EmailReaderService.ws.DespatchStatusUpdateCustomerReceived1 Implements EmailReaderService.ws.wsMainSoap.DespatchStatusUpdate1
        ' The interface maps DespatchStatusUpdate1 here. The response object is returned to
        ' whoever called through the interface.
        Return MyBase.Channel.DespatchStatusUpdate1(request)
    End Function
    
    ''' <summary>
    ''' The flattened overload is a Sub, even though the operation it calls returns a response
    ''' object.
    ''' </summary>
    Public Sub DespatchStatusUpdate1(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String)
        Dim inValue As EmailReaderService.ws.DespatchStatusUpdateCustomerReceived = New EmailReaderService.ws.DespatchStatusUpdateCustomerReceived()
        inValue.dsChanges = dsChanges
        inValue.iDespatchStatusID = iDespatchStatusID
        inValue.strDealerCode = strDealerCode
        ' The response is held in retVal but not passed back, because this overload is a Sub. A
        ' caller gets no data back, and failures reach it only as exceptions.
        Dim retVal As EmailReaderService.ws.DespatchStatusUpdateCustomerReceived1 = CType(Me,EmailReaderService.ws.wsMainSoap).DespatchStatusUpdate1(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DespatchStatusUpdate1Async(ByVal request As EmailReaderService.ws.DespatchStatusUpdateCustomerReceived) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchStatusUpdateCustomerReceived1) Implements EmailReaderService.ws.wsMainSoap.DespatchStatusUpdate1Async
        Return MyBase.Channel.DespatchStatusUpdate1Async(request)
    End Function
    
    ''' <summary>
    ''' Unlike the Sub overload, this returns the task of the whole
    ''' DespatchStatusUpdateCustomerReceived1 response, so the awaiting caller does receive it.
    ''' </summary>
    Public Function DespatchStatusUpdate1Async(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DespatchStatusUpdateCustomerReceived1)
        Dim inValue As EmailReaderService.ws.DespatchStatusUpdateCustomerReceived = New EmailReaderService.ws.DespatchStatusUpdateCustomerReceived()
        inValue.dsChanges = dsChanges
        inValue.iDespatchStatusID = iDespatchStatusID
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the request-object Async overload after filling all
        ' three request fields.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DespatchStatusUpdate1Async(inValue)
    End Function
    
    ''' <summary>
    ''' CustomerDeliveryStatusID is forwarded with the dealer code, and the service's DataSet is
    ''' returned.
    ''' </summary>
    Public Function CustomerDeliveryStatusList(ByVal CustomerDeliveryStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerDeliveryStatusList
        Return MyBase.Channel.CustomerDeliveryStatusList(CustomerDeliveryStatusID, strDealerCode)
    End Function
    
    Public Function CustomerDeliveryStatusListAsync(ByVal CustomerDeliveryStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerDeliveryStatusListAsync
        Return MyBase.Channel.CustomerDeliveryStatusListAsync(CustomerDeliveryStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards only the sale order ID and dealer code. The Boolean reply is returned unchanged.
    ''' </summary>
    Public Function AutoDespatch(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.AutoDespatch
        Return MyBase.Channel.AutoDespatch(SaleOrderID, strDealerCode)
    End Function
    
    Public Function AutoDespatchAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AutoDespatchAsync
        Return MyBase.Channel.AutoDespatchAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the reply as an XmlNode. GetMenuDataSet and GetMenu1 take the same arguments and
    ''' return a DataSet and a String instead.
    ''' </summary>
    Public Function GetMenu(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As System.Xml.XmlNode Implements EmailReaderService.ws.wsMainSoap.GetMenu
        Return MyBase.Channel.GetMenu(EmployeeId, strDealerCode)
    End Function
    
    Public Function GetMenuAsync(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Xml.XmlNode) Implements EmailReaderService.ws.wsMainSoap.GetMenuAsync
        Return MyBase.Channel.GetMenuAsync(EmployeeId, strDealerCode)
    End Function
    
    Public Function GetMenuDataSet(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetMenuDataSet
        Return MyBase.Channel.GetMenuDataSet(EmployeeId, strDealerCode)
    End Function
    
    Public Function GetMenuDataSetAsync(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetMenuDataSetAsync
        Return MyBase.Channel.GetMenuDataSetAsync(EmployeeId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The name GetMenu1 is taken from the interface member. It returns a String, not an XmlNode.
    ''' </summary>
    Public Function GetMenu1(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.GetMenu1
        Return MyBase.Channel.GetMenu1(EmployeeId, strDealerCode)
    End Function
    
    Public Function GetMenu1Async(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.GetMenu1Async
        Return MyBase.Channel.GetMenu1Async(EmployeeId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards iID and the dealer code and returns the service-provider DataSet.
    ''' </summary>
    Public Function ServiceProviderList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ServiceProviderList
        Return MyBase.Channel.ServiceProviderList(iID, strDealerCode)
    End Function
    
    Public Function ServiceProviderListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ServiceProviderListAsync
        Return MyBase.Channel.ServiceProviderListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes no ID, only the dealer code.
    ''' </summary>
    Public Function ActiveServiceProviderList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ActiveServiceProviderList
        Return MyBase.Channel.ActiveServiceProviderList(strDealerCode)
    End Function
    
    Public Function ActiveServiceProviderListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ActiveServiceProviderListAsync
        Return MyBase.Channel.ActiveServiceProviderListAsync(strDealerCode)
    End Function
    
    Public Function ProductByTypeList(ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductByTypeList
        Return MyBase.Channel.ProductByTypeList(iProductTypeID, strDealerCode)
    End Function
    
    Public Function ProductByTypeListAsync(ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductByTypeListAsync
        Return MyBase.Channel.ProductByTypeListAsync(iProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds NetworkID to the product-type lookup. Both IDs are passed without the i prefix but in
    ''' the order the contract expects.
    ''' </summary>
    Public Function ProductByTypeListForNetwork(ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductByTypeListForNetwork
        Return MyBase.Channel.ProductByTypeListForNetwork(ProductTypeID, NetworkID, strDealerCode)
    End Function
    
    Public Function ProductByTypeListForNetworkAsync(ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductByTypeListForNetworkAsync
        Return MyBase.Channel.ProductByTypeListForNetworkAsync(ProductTypeID, NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced-state request-object form that returns the product list as bytes inside a response
    ''' message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductByTypeByteList(ByVal request As EmailReaderService.ws.ProductByTypeByteListRequest) As EmailReaderService.ws.ProductByTypeByteListResponse Implements EmailReaderService.ws.wsMainSoap.ProductByTypeByteList
        ' The interface maps ProductByTypeByteList here, and the request object is sent unchanged
        ' through the channel.
        Return MyBase.Channel.ProductByTypeByteList(request)
    End Function
    
    ''' <summary>
    ''' Flattened overload that returns Byte() instead of a DataSet. Decoding the bytes is left to
    ''' the caller.
    ''' </summary>
    Public Function ProductByTypeByteList(ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProductByTypeByteListRequest = New EmailReaderService.ws.ProductByTypeByteListRequest()
        inValue.iProductTypeID = iProductTypeID
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the request-object overload, which makes the channel
        ' call.
        Dim retVal As EmailReaderService.ws.ProductByTypeByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductByTypeByteList(inValue)
        ' Returns the ProductByTypeByteListResult array exactly as it came out of the response.
        Return retVal.ProductByTypeByteListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductByTypeByteListAsync(ByVal request As EmailReaderService.ws.ProductByTypeByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductByTypeByteListResponse) Implements EmailReaderService.ws.wsMainSoap.ProductByTypeByteListAsync
        Return MyBase.Channel.ProductByTypeByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the whole ProductByTypeByteListResponse. Callers read
    ''' ProductByTypeByteListResult after awaiting it.
    ''' </summary>
    Public Function ProductByTypeByteListAsync(ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductByTypeByteListResponse)
        Dim inValue As EmailReaderService.ws.ProductByTypeByteListRequest = New EmailReaderService.ws.ProductByTypeByteListRequest()
        inValue.iProductTypeID = iProductTypeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductByTypeByteListAsync(inValue)
    End Function
    
End Class
