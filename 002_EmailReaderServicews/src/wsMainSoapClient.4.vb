
' Forwards calls on the wsMainSoap service contract to the channel that ClientBase owns, and adds
' nothing on the client side: no validation, caching or error handling. Most operations pass their
' arguments straight to MyBase.Channel and return the reply as the service sends it. Some
' operations use wrapped request and response objects. For these, an editor-hidden member takes
' the request object and implements the interface. A public overload builds that request from
' plain arguments, sends it back through the interface member, and unwraps the result. Every
' operation has a Task-returning twin that hands back the channel's task without awaiting it, and
' all members share the single channel held by the base class.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Implements the contract member directly, so calling it through the class or through the
    ''' wsMainSoap interface sends the same five values in the same order to the service.
    ''' </summary>
    Public Function ProductSearchForChannelsLookUp(ByVal iProductTypeID As Integer, ByVal bFromB2BConWizOrCallCenConWiz As Boolean, ByVal iNetworkID As Integer, ByVal bLoadManufacturerList As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchForChannelsLookUp
        ' The call is synchronous and has no Try block, so any communication or fault exception
        ' the channel raises reaches the caller unchanged.
        Return MyBase.Channel.ProductSearchForChannelsLookUp(iProductTypeID, bFromB2BConWizOrCallCenConWiz, iNetworkID, bLoadManufacturerList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hands back the channel's own task without awaiting it, so the caller sees the DataSet, or
    ''' the failure of the call, only when it awaits or inspects that task.
    ''' </summary>
    Public Function ProductSearchForChannelsLookUpAsync(ByVal iProductTypeID As Integer, ByVal bFromB2BConWizOrCallCenConWiz As Boolean, ByVal iNetworkID As Integer, ByVal bLoadManufacturerList As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchForChannelsLookUpAsync
        Return MyBase.Channel.ProductSearchForChannelsLookUpAsync(iProductTypeID, bFromB2BConWizOrCallCenConWiz, iNetworkID, bLoadManufacturerList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden from ordinary editor member lists, so callers are steered toward the plain-argument
    ''' overload below. This is the member that satisfies the interface, and the wrapped request
    ''' object goes to the channel as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerProofNOtherDataLoad(ByVal request As EmailReaderService.ws.CustomerProofNOtherDataLoadRequest) As EmailReaderService.ws.CustomerProofNOtherDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.CustomerProofNOtherDataLoad
        Return MyBase.Channel.CustomerProofNOtherDataLoad(request)
    End Function
    
    ''' <summary>
    ''' Has no Implements clause, so it exists only on the class and not on the wsMainSoap
    ''' interface. It packs the three arguments into a new request, sends it, and returns only the
    ''' byte array carried in the response.
    ''' </summary>
    Public Function CustomerProofNOtherDataLoad(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        ' A new request object is built on each call, so no values are left over from an earlier
        ' call.
        Dim inValue As EmailReaderService.ws.CustomerProofNOtherDataLoadRequest = New EmailReaderService.ws.CustomerProofNOtherDataLoadRequest()
        inValue.iCustomerID = iCustomerID
        inValue.iEmployeeID = iEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Casting Me to the contract interface selects the interface member, which is the
        ' request-form overload above. Both overloads therefore reach the channel by one path, and
        ' an exception from the channel passes through here untouched.
        Dim retVal As EmailReaderService.ws.CustomerProofNOtherDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerProofNOtherDataLoad(inValue)
        ' Only the result field is returned and the rest of the response object is dropped; the
        ' layout of the bytes is set by the service, not by this class.
        Return retVal.CustomerProofNOtherDataLoadResult
    End Function
    
    ''' <summary>
    ''' Task form of the wrapped call; the request object goes to the channel's async operation
    ''' unchanged, and the task is returned without awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerProofNOtherDataLoadAsync(ByVal request As EmailReaderService.ws.CustomerProofNOtherDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerProofNOtherDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerProofNOtherDataLoadAsync
        Return MyBase.Channel.CustomerProofNOtherDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this one does not unwrap the result: the task yields the
    ''' whole response, so after awaiting, the caller reads CustomerProofNOtherDataLoadResult from
    ''' it.
    ''' </summary>
    Public Function CustomerProofNOtherDataLoadAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerProofNOtherDataLoadResponse)
        Dim inValue As EmailReaderService.ws.CustomerProofNOtherDataLoadRequest = New EmailReaderService.ws.CustomerProofNOtherDataLoadRequest()
        inValue.iCustomerID = iCustomerID
        inValue.iEmployeeID = iEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface cast so the async path is the same as the one used by the
        ' request-form overload above.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerProofNOtherDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Has the same shape as the CustomerProofNOtherDataLoad pair above: a hidden request-form
    ''' member that implements the interface, with only the request and response types changed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BOtherDataLoad(ByVal request As EmailReaderService.ws.CustomerB2BOtherDataLoadRequest) As EmailReaderService.ws.CustomerB2BOtherDataLoadResponse Implements EmailReaderService.ws.wsMainSoap.CustomerB2BOtherDataLoad
        Return MyBase.Channel.CustomerB2BOtherDataLoad(request)
    End Function
    
    ''' <summary>
    ''' Copies customer, employee and dealer code into a new request and returns the byte array from
    ''' CustomerB2BOtherDataLoadResult; this member is not on the interface.
    ''' </summary>
    Public Function CustomerB2BOtherDataLoad(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.CustomerB2BOtherDataLoadRequest = New EmailReaderService.ws.CustomerB2BOtherDataLoadRequest()
        inValue.iCustomerID = iCustomerID
        inValue.iEmployeeID = iEmployeeID
        inValue.strDealerCode = strDealerCode
        ' The interface cast routes the call through the request-form member above instead of
        ' reaching the channel a second way.
        Dim retVal As EmailReaderService.ws.CustomerB2BOtherDataLoadResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BOtherDataLoad(inValue)
        Return retVal.CustomerB2BOtherDataLoadResult
    End Function
    
    ''' <summary>
    ''' Passes the request to the channel's async operation and returns its task without awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomerB2BOtherDataLoadAsync(ByVal request As EmailReaderService.ws.CustomerB2BOtherDataLoadRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BOtherDataLoadResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerB2BOtherDataLoadAsync
        Return MyBase.Channel.CustomerB2BOtherDataLoadAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the full CustomerB2BOtherDataLoadResponse, not the byte array, so callers
    ''' unwrap the result themselves after awaiting.
    ''' </summary>
    Public Function CustomerB2BOtherDataLoadAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerB2BOtherDataLoadResponse)
        Dim inValue As EmailReaderService.ws.CustomerB2BOtherDataLoadRequest = New EmailReaderService.ws.CustomerB2BOtherDataLoadRequest()
        inValue.iCustomerID = iCustomerID
        inValue.iEmployeeID = iEmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerB2BOtherDataLoadAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends language, keyword, option and dealer code in that order and returns the service's
    ''' DataSet; any keyword matching or option handling is done by the service, not here.
    ''' </summary>
    Public Function LanguageListForGridBinding(ByVal LanguageID As Integer, ByVal Keyword As String, ByVal OptionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LanguageListForGridBinding
        Return MyBase.Channel.LanguageListForGridBinding(LanguageID, Keyword, OptionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the grid listing, with the same four arguments sent in the same order.
    ''' </summary>
    Public Function LanguageListForGridBindingAsync(ByVal LanguageID As Integer, ByVal Keyword As String, ByVal OptionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LanguageListForGridBindingAsync
        Return MyBase.Channel.LanguageListForGridBindingAsync(LanguageID, Keyword, OptionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the language ID and dealer code are sent, and the DataSet comes back exactly as the
    ''' service returns it.
    ''' </summary>
    Public Function LanguageListForRESXFile(ByVal LanguageID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LanguageListForRESXFile
        Return MyBase.Channel.LanguageListForRESXFile(LanguageID, strDealerCode)
    End Function
    
    Public Function LanguageListForRESXFileAsync(ByVal LanguageID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LanguageListForRESXFileAsync
        Return MyBase.Channel.LanguageListForRESXFileAsync(LanguageID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the whole DataSet and returns the service's Boolean reply; the outcome of the save is
    ''' decided by the service, not by this class.
    ''' </summary>
    Public Function LanguageTranslationSaveFileUpload(ByVal dsLanguageTranslation As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.LanguageTranslationSaveFileUpload
        Return MyBase.Channel.LanguageTranslationSaveFileUpload(dsLanguageTranslation, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the translation save; the Boolean is available only after the task completes.
    ''' </summary>
    Public Function LanguageTranslationSaveFileUploadAsync(ByVal dsLanguageTranslation As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.LanguageTranslationSaveFileUploadAsync
        Return MyBase.Channel.LanguageTranslationSaveFileUploadAsync(dsLanguageTranslation, strDealerCode)
    End Function
    
    ''' <summary>
    ''' TableName is sent as a plain string, so any check on which tables are allowed is left to the
    ''' service.
    ''' </summary>
    Public Function ReferenceDataTranslationSelect(ByVal TableName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReferenceDataTranslationSelect
        Return MyBase.Channel.ReferenceDataTranslationSelect(TableName, strDealerCode)
    End Function
    
    Public Function ReferenceDataTranslationSelectAsync(ByVal TableName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReferenceDataTranslationSelectAsync
        Return MyBase.Channel.ReferenceDataTranslationSelectAsync(TableName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, so the listing depends on nothing but that value.
    ''' </summary>
    Public Function ReferenceTableList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReferenceTableList
        Return MyBase.Channel.ReferenceTableList(strDealerCode)
    End Function
    
    Public Function ReferenceTableListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReferenceTableListAsync
        Return MyBase.Channel.ReferenceTableListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet and dealer code and returns the service's Boolean reply without looking at
    ''' it.
    ''' </summary>
    Public Function ReferenceDataTranslationSave(ByVal dsReferenceDataInEnglish As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ReferenceDataTranslationSave
        Return MyBase.Channel.ReferenceDataTranslationSave(dsReferenceDataInEnglish, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the reference-data save, returned without awaiting.
    ''' </summary>
    Public Function ReferenceDataTranslationSaveAsync(ByVal dsReferenceDataInEnglish As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ReferenceDataTranslationSaveAsync
        Return MyBase.Channel.ReferenceDataTranslationSaveAsync(dsReferenceDataInEnglish, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The date range and filters are forwarded unchanged; this class does not check that pFromDate
    ''' comes before pToDate.
    ''' </summary>
    Public Function CallBackStatusSummary(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallBackStatusSummary
        Return MyBase.Channel.CallBackStatusSummary(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the summary call, with the same seven arguments sent in the same order.
    ''' </summary>
    Public Function CallBackStatusSummaryAsync(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallBackStatusSummaryAsync
        Return MyBase.Channel.CallBackStatusSummaryAsync(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same seven arguments as CallBackStatusSummary, in the same order, so a caller can
    ''' reuse one set of filter values for both the summary call and this detailed call.
    ''' </summary>
    Public Function GetDetailedCallBackStatus(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetDetailedCallBackStatus
        Return MyBase.Channel.GetDetailedCallBackStatus(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the detailed callback query, returned without awaiting.
    ''' </summary>
    Public Function GetDetailedCallBackStatusAsync(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetDetailedCallBackStatusAsync
        Return MyBase.Channel.GetDetailedCallBackStatusAsync(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden request-form member that implements the interface. Its request type names the dealer
    ''' code field DealerCode, not strDealerCode.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryByteListByProducts(ByVal request As EmailReaderService.ws.InventoryByteListByProductsRequest) As EmailReaderService.ws.InventoryByteListByProductsResponse Implements EmailReaderService.ws.wsMainSoap.InventoryByteListByProducts
        Return MyBase.Channel.InventoryByteListByProducts(request)
    End Function
    
    ''' <summary>
    ''' The product IDs are sent as one string untouched; how that string is split or checked is
    ''' decided by the service.
    ''' </summary>
    Public Function InventoryByteListByProducts(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InventoryByteListByProductsRequest = New EmailReaderService.ws.InventoryByteListByProductsRequest()
        inValue.SiteID = SiteID
        inValue.strProductIDs = strProductIDs
        ' The dealer code goes into the request field named DealerCode, which differs from the
        ' strDealerCode name used by most other requests here.
        inValue.DealerCode = DealerCode
        ' Goes through the interface member above, then returns only the byte array from
        ' InventoryByteListByProductsResult.
        Dim retVal As EmailReaderService.ws.InventoryByteListByProductsResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InventoryByteListByProducts(inValue)
        Return retVal.InventoryByteListByProductsResult
    End Function
    
    ''' <summary>
    ''' Passes the inventory request to the channel's async operation without changing it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InventoryByteListByProductsAsync(ByVal request As EmailReaderService.ws.InventoryByteListByProductsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryByteListByProductsResponse) Implements EmailReaderService.ws.wsMainSoap.InventoryByteListByProductsAsync
        Return MyBase.Channel.InventoryByteListByProductsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload, but the task yields the whole response
    ''' object, not the bytes.
    ''' </summary>
    Public Function InventoryByteListByProductsAsync(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InventoryByteListByProductsResponse)
        Dim inValue As EmailReaderService.ws.InventoryByteListByProductsRequest = New EmailReaderService.ws.InventoryByteListByProductsRequest()
        inValue.SiteID = SiteID
        inValue.strProductIDs = strProductIDs
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InventoryByteListByProductsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Takes the same site, product ID string and dealer code as InventoryByteListByProducts, but
    ''' it is a direct interface member that returns a DataSet, not a byte array.
    ''' </summary>
    Public Function InventoryListByProducts(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryListByProducts
        Return MyBase.Channel.InventoryListByProducts(SiteID, strProductIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the DataSet inventory listing.
    ''' </summary>
    Public Function InventoryListByProductsAsync(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryListByProductsAsync
        Return MyBase.Channel.InventoryListByProductsAsync(SiteID, strProductIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the despatch ID, sale order ID and dealer code as given and returns the service's
    ''' DataSet.
    ''' </summary>
    Public Function DeapatchCollectionPendingEmailDataList(ByVal iDespatchID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeapatchCollectionPendingEmailDataList
        Return MyBase.Channel.DeapatchCollectionPendingEmailDataList(iDespatchID, iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the despatch listing, returned without awaiting.
    ''' </summary>
    Public Function DeapatchCollectionPendingEmailDataListAsync(ByVal iDespatchID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeapatchCollectionPendingEmailDataListAsync
        Return MyBase.Channel.DeapatchCollectionPendingEmailDataListAsync(iDespatchID, iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Integer result is returned exactly as the service sends it; this class gives its values
    ''' no meaning.
    ''' </summary>
    Public Function NetworkIntegrationCreditCheckSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckSave
        Return MyBase.Channel.NetworkIntegrationCreditCheckSave(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the credit-check save; the Integer is available only after the task completes.
    ''' </summary>
    Public Function NetworkIntegrationCreditCheckSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckSaveAsync
        Return MyBase.Channel.NetworkIntegrationCreditCheckSaveAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Filters by customer, network and phone number only; the overload further down that also
    ''' takes a connection type uses a separate contract member.
    ''' </summary>
    Public Function NetworkIntegrationCreditCheckList(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckList
        Return MyBase.Channel.NetworkIntegrationCreditCheckList(CustomerID, NetworkID, PhoneNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the credit-check listing without a connection type.
    ''' </summary>
    Public Function NetworkIntegrationCreditCheckListAsync(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckListAsync
        Return MyBase.Channel.NetworkIntegrationCreditCheckListAsync(CustomerID, NetworkID, PhoneNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The method name and its message types differ: the request type is
    ''' NetworkIntegrationCreditCheckListByID and the response type carries a trailing 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListNetworkIntegrationCreditCheckByID(ByVal request As EmailReaderService.ws.NetworkIntegrationCreditCheckListByID) As EmailReaderService.ws.NetworkIntegrationCreditCheckListByID1 Implements EmailReaderService.ws.wsMainSoap.ListNetworkIntegrationCreditCheckByID
        Return MyBase.Channel.ListNetworkIntegrationCreditCheckByID(request)
    End Function
    
    ''' <summary>
    ''' Puts the credit-check ID and dealer code into a new request and returns the DataSet from
    ''' NetworkIntegrationCreditCheckListByIDResult.
    ''' </summary>
    Public Function ListNetworkIntegrationCreditCheckByID(ByVal NetworkIntegCreditCheckID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.NetworkIntegrationCreditCheckListByID = New EmailReaderService.ws.NetworkIntegrationCreditCheckListByID()
        inValue.NetworkIntegCreditCheckID = NetworkIntegCreditCheckID
        inValue.strDealerCode = strDealerCode
        ' The interface cast sends the call through the hidden request-form member above.
        Dim retVal As EmailReaderService.ws.NetworkIntegrationCreditCheckListByID1 = CType(Me,EmailReaderService.ws.wsMainSoap).ListNetworkIntegrationCreditCheckByID(inValue)
        Return retVal.NetworkIntegrationCreditCheckListByIDResult
    End Function
    
    ''' <summary>
    ''' Passes the request to the channel's async operation and returns the task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListNetworkIntegrationCreditCheckByIDAsync(ByVal request As EmailReaderService.ws.NetworkIntegrationCreditCheckListByID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkIntegrationCreditCheckListByID1) Implements EmailReaderService.ws.wsMainSoap.ListNetworkIntegrationCreditCheckByIDAsync
        Return MyBase.Channel.ListNetworkIntegrationCreditCheckByIDAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the NetworkIntegrationCreditCheckListByID1 response, so callers read
    ''' NetworkIntegrationCreditCheckListByIDResult themselves after awaiting.
    ''' </summary>
    Public Function ListNetworkIntegrationCreditCheckByIDAsync(ByVal NetworkIntegCreditCheckID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkIntegrationCreditCheckListByID1)
        Dim inValue As EmailReaderService.ws.NetworkIntegrationCreditCheckListByID = New EmailReaderService.ws.NetworkIntegrationCreditCheckListByID()
        inValue.NetworkIntegCreditCheckID = NetworkIntegCreditCheckID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ListNetworkIntegrationCreditCheckByIDAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet and dealer code and returns the service's Integer reply unchanged.
    ''' </summary>
    Public Function NetworkIntegrationCreditCheckStatusUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckStatusUpdate
        Return MyBase.Channel.NetworkIntegrationCreditCheckStatusUpdate(ds, strDealerCode)
    End Function
    
    Public Function NetworkIntegrationCreditCheckStatusUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckStatusUpdateAsync
        Return MyBase.Channel.NetworkIntegrationCreditCheckStatusUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The date range and the three Integer filters are forwarded as given; this class checks
    ''' neither the range nor the filter values.
    ''' </summary>
    Public Function ListCreditResults(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal SiteID As Integer, ByVal iCreditCheckStatus As Integer, ByVal iConnected As Integer, ByVal iConnectionType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCreditResults
        Return MyBase.Channel.ListCreditResults(dtDateFrom, dtDateTo, SiteID, iCreditCheckStatus, iConnected, iConnectionType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the credit-result listing, with the same seven arguments in the same order.
    ''' </summary>
    Public Function ListCreditResultsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal SiteID As Integer, ByVal iCreditCheckStatus As Integer, ByVal iConnected As Integer, ByVal iConnectionType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCreditResultsAsync
        Return MyBase.Channel.ListCreditResultsAsync(dtDateFrom, dtDateTo, SiteID, iCreditCheckStatus, iConnected, iConnectionType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike NetworkIntegrationCreditCheckList above, this member uses wrapped request and
    ''' response types whose names end in FilterByConnectionType.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function NetworkIntegrationCreditCheckList1(ByVal request As EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType) As EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType1 Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckList1
        Return MyBase.Channel.NetworkIntegrationCreditCheckList1(request)
    End Function
    
    ''' <summary>
    ''' ConnectionType is the last argument, after strDealerCode, which differs from the usual order
    ''' in this class where the dealer code comes last.
    ''' </summary>
    Public Function NetworkIntegrationCreditCheckList1(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal ConnectionType As Integer) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType = New EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType()
        inValue.CustomerID = CustomerID
        inValue.NetworkID = NetworkID
        inValue.PhoneNumber = PhoneNumber
        inValue.strDealerCode = strDealerCode
        inValue.ConnectionType = ConnectionType
        ' Reaches the channel through the hidden interface member, then returns only the DataSet
        ' from the FilterByConnectionType result field.
        Dim retVal As EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType1 = CType(Me,EmailReaderService.ws.wsMainSoap).NetworkIntegrationCreditCheckList1(inValue)
        Return retVal.NetworkIntegrationCreditCheckListFilterByConnectionTypeResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-form member; the request goes to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function NetworkIntegrationCreditCheckList1Async(ByVal request As EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType1) Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationCreditCheckList1Async
        Return MyBase.Channel.NetworkIntegrationCreditCheckList1Async(request)
    End Function
    
    ''' <summary>
    ''' Fills the same five request fields as the synchronous overload, but the task yields the
    ''' whole response wrapper.
    ''' </summary>
    Public Function NetworkIntegrationCreditCheckList1Async(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal ConnectionType As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType1)
        Dim inValue As EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType = New EmailReaderService.ws.NetworkIntegrationCreditCheckListFilterByConnectionType()
        inValue.CustomerID = CustomerID
        inValue.NetworkID = NetworkID
        inValue.PhoneNumber = PhoneNumber
        inValue.strDealerCode = strDealerCode
        inValue.ConnectionType = ConnectionType
        Return CType(Me,EmailReaderService.ws.wsMainSoap).NetworkIntegrationCreditCheckList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the code and dealer code as given; how the code is matched is decided by the service.
    ''' </summary>
    Public Function ProductClassSelectByCode(ByVal Code As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassSelectByCode
        Return MyBase.Channel.ProductClassSelectByCode(Code, strDealerCode)
    End Function
    
    Public Function ProductClassSelectByCodeAsync(ByVal Code As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassSelectByCodeAsync
        Return MyBase.Channel.ProductClassSelectByCodeAsync(Code, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same shape as ProductClassSelectByCode, with category in place of class.
    ''' </summary>
    Public Function ProductCategorySelectByCode(ByVal Code As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategorySelectByCode
        Return MyBase.Channel.ProductCategorySelectByCode(Code, strDealerCode)
    End Function
    
    Public Function ProductCategorySelectByCodeAsync(ByVal Code As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategorySelectByCodeAsync
        Return MyBase.Channel.ProductCategorySelectByCodeAsync(Code, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden request-form member for the report-template listing; the request goes to the channel
    ''' without being changed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomizableReportList(ByVal request As EmailReaderService.ws.CustomizableReportListRequest) As EmailReaderService.ws.CustomizableReportListResponse Implements EmailReaderService.ws.wsMainSoap.CustomizableReportList
        Return MyBase.Channel.CustomizableReportList(request)
    End Function
    
    ''' <summary>
    ''' The three filters are Nullable, so a caller can pass Nothing for a filter it does not want,
    ''' and that Nothing is copied into the request as it is, instead of a placeholder value.
    ''' </summary>
    Public Function CustomizableReportList(ByVal sTemplateName As String, ByVal CustomizableReportTypeID As System.Nullable(Of Integer), ByVal CustomizableReportDocTypeID As System.Nullable(Of Integer), ByVal bDefault As System.Nullable(Of Boolean), ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomizableReportListRequest = New EmailReaderService.ws.CustomizableReportListRequest()
        inValue.sTemplateName = sTemplateName
        inValue.CustomizableReportTypeID = CustomizableReportTypeID
        inValue.CustomizableReportDocTypeID = CustomizableReportDocTypeID
        inValue.bDefault = bDefault
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface cast, then returns only the DataSet from
        ' CustomizableReportListResult.
        Dim retVal As EmailReaderService.ws.CustomizableReportListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomizableReportList(inValue)
        Return retVal.CustomizableReportListResult
    End Function
    
    ''' <summary>
    ''' Passes the report-list request to the channel's async operation and returns its task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CustomizableReportListAsync(ByVal request As EmailReaderService.ws.CustomizableReportListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomizableReportListResponse) Implements EmailReaderService.ws.wsMainSoap.CustomizableReportListAsync
        Return MyBase.Channel.CustomizableReportListAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the request exactly as the synchronous overload does, but the task yields the
    ''' CustomizableReportListResponse, not the DataSet.
    ''' </summary>
    Public Function CustomizableReportListAsync(ByVal sTemplateName As String, ByVal CustomizableReportTypeID As System.Nullable(Of Integer), ByVal CustomizableReportDocTypeID As System.Nullable(Of Integer), ByVal bDefault As System.Nullable(Of Boolean), ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomizableReportListResponse)
        Dim inValue As EmailReaderService.ws.CustomizableReportListRequest = New EmailReaderService.ws.CustomizableReportListRequest()
        inValue.sTemplateName = sTemplateName
        inValue.CustomizableReportTypeID = CustomizableReportTypeID
        inValue.CustomizableReportDocTypeID = CustomizableReportDocTypeID
        inValue.bDefault = bDefault
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomizableReportListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends site, channel and dealer code in that order and returns the setup DataSet unchanged.
    ''' </summary>
    Public Function CustomizableReportSetupList(ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomizableReportSetupList
        Return MyBase.Channel.CustomizableReportSetupList(SiteID, ChannelID, strDealerCode)
    End Function
    
    Public Function CustomizableReportSetupListAsync(ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomizableReportSetupListAsync
        Return MyBase.Channel.CustomizableReportSetupListAsync(SiteID, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up templates by report type ID; the ID is sent without any range check.
    ''' </summary>
    Public Function CustomizableReportTemplateByCustomizableReportTypeList(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomizableReportTemplateByCustomizableReportTypeList
        Return MyBase.Channel.CustomizableReportTemplateByCustomizableReportTypeList(intCustomizableReportTypeID, strDealerCode)
    End Function
    
    Public Function CustomizableReportTemplateByCustomizableReportTypeListAsync(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomizableReportTemplateByCustomizableReportTypeListAsync
        Return MyBase.Channel.CustomizableReportTemplateByCustomizableReportTypeListAsync(intCustomizableReportTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the template DataSet and returns the service's Integer reply; this class reads nothing
    ''' inside the DataSet.
    ''' </summary>
    Public Function CustomizableReportTemplateSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.CustomizableReportTemplateSave
        Return MyBase.Channel.CustomizableReportTemplateSave(ds, strDealerCode)
    End Function
    
    Public Function CustomizableReportTemplateSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.CustomizableReportTemplateSaveAsync
        Return MyBase.Channel.CustomizableReportTemplateSaveAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same two arguments as the template lookup by report type, but returns the report
    ''' fields for that type.
    ''' </summary>
    Public Function CustomizableReportFieldByCustomizableReportTypeList(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomizableReportFieldByCustomizableReportTypeList
        Return MyBase.Channel.CustomizableReportFieldByCustomizableReportTypeList(intCustomizableReportTypeID, strDealerCode)
    End Function
    
    Public Function CustomizableReportFieldByCustomizableReportTypeListAsync(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomizableReportFieldByCustomizableReportTypeListAsync
        Return MyBase.Channel.CustomizableReportFieldByCustomizableReportTypeListAsync(intCustomizableReportTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by template ID rather than by report type; it has the same argument shape as the
    ''' other report lookups.
    ''' </summary>
    Public Function CustomizableReportTemplateByCustomizableReportTemplateIDList(ByVal intCustomizableReportTemplateID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomizableReportTemplateByCustomizableReportTemplateIDList
        Return MyBase.Channel.CustomizableReportTemplateByCustomizableReportTemplateIDList(intCustomizableReportTemplateID, strDealerCode)
    End Function
    
    Public Function CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(ByVal intCustomizableReportTemplateID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomizableReportTemplateByCustomizableReportTemplateIDListAsync
        Return MyBase.Channel.CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(intCustomizableReportTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists report site channels for one site; the site ID and dealer code are forwarded
    ''' unchanged.
    ''' </summary>
    Public Function CustomizableReportSiteChannelList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomizableReportSiteChannelList
        Return MyBase.Channel.CustomizableReportSiteChannelList(iSiteID, strDealerCode)
    End Function
    
    Public Function CustomizableReportSiteChannelListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomizableReportSiteChannelListAsync
        Return MyBase.Channel.CustomizableReportSiteChannelListAsync(iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the setup DataSet and returns the service's Integer reply; its meaning is defined by
    ''' the service.
    ''' </summary>
    Public Function SaveCustomizableReportSetup(ByVal dsCustomizableReportSetup As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveCustomizableReportSetup
        Return MyBase.Channel.SaveCustomizableReportSetup(dsCustomizableReportSetup, strDealerCode)
    End Function
    
    Public Function SaveCustomizableReportSetupAsync(ByVal dsCustomizableReportSetup As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveCustomizableReportSetupAsync
        Return MyBase.Channel.SaveCustomizableReportSetupAsync(dsCustomizableReportSetup, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, so the returned card-type list depends on nothing else.
    ''' </summary>
    Public Function GetCardTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetCardTypeList
        Return MyBase.Channel.GetCardTypeList(strDealerCode)
    End Function
    
    Public Function GetCardTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetCardTypeListAsync
        Return MyBase.Channel.GetCardTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden request-form member for the inventory refresh; it implements the interface and
    ''' forwards the request as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLatestInventoryAndTrackableItems(ByVal request As EmailReaderService.ws.GetLatestInventoryAndTrackableItemsRequest) As EmailReaderService.ws.GetLatestInventoryAndTrackableItemsResponse Implements EmailReaderService.ws.wsMainSoap.GetLatestInventoryAndTrackableItems
        Return MyBase.Channel.GetLatestInventoryAndTrackableItems(request)
    End Function
    
    ''' <summary>
    ''' LastRefreshedDate is copied into the request unchanged; which rows count as newer is decided
    ''' by the service. The reply is returned as a byte array.
    ''' </summary>
    Public Function GetLatestInventoryAndTrackableItems(ByVal iSiteID As Integer, ByVal LastRefreshedDate As Date, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.GetLatestInventoryAndTrackableItemsRequest = New EmailReaderService.ws.GetLatestInventoryAndTrackableItemsRequest()
        inValue.iSiteID = iSiteID
        inValue.LastRefreshedDate = LastRefreshedDate
        inValue.strDealerCode = strDealerCode
        ' Goes through the hidden interface member above, then returns only
        ' GetLatestInventoryAndTrackableItemsResult.
        Dim retVal As EmailReaderService.ws.GetLatestInventoryAndTrackableItemsResponse = CType(Me,EmailReaderService.ws.wsMainSoap).GetLatestInventoryAndTrackableItems(inValue)
        Return retVal.GetLatestInventoryAndTrackableItemsResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-form member, returned without awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLatestInventoryAndTrackableItemsAsync(ByVal request As EmailReaderService.ws.GetLatestInventoryAndTrackableItemsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetLatestInventoryAndTrackableItemsResponse) Implements EmailReaderService.ws.wsMainSoap.GetLatestInventoryAndTrackableItemsAsync
        Return MyBase.Channel.GetLatestInventoryAndTrackableItemsAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the whole response, so the byte array must be read from it after awaiting.
    ''' </summary>
    Public Function GetLatestInventoryAndTrackableItemsAsync(ByVal iSiteID As Integer, ByVal LastRefreshedDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetLatestInventoryAndTrackableItemsResponse)
        Dim inValue As EmailReaderService.ws.GetLatestInventoryAndTrackableItemsRequest = New EmailReaderService.ws.GetLatestInventoryAndTrackableItemsRequest()
        inValue.iSiteID = iSiteID
        inValue.LastRefreshedDate = LastRefreshedDate
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).GetLatestInventoryAndTrackableItemsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden request-form member for the retail sale save; the request carries both byte arrays
    ''' and every flag to the channel in one message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderRetailSaveAndReturnByte(ByVal request As EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteRequest) As EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSaveAndReturnByte
        Return MyBase.Channel.SaleOrderRetailSaveAndReturnByte(request)
    End Function
    
    ''' <summary>
    ''' Packs eleven arguments into one request. The two byte arrays and the flags are sent as
    ''' given, and the only checks on them are those the service makes.
    ''' </summary>
    Public Function SaleOrderRetailSaveAndReturnByte(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteRequest = New EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteRequest()
        ' Each argument is set on the field of the same name, so adding or reordering a parameter
        ' means changing the request field list to match.
        inValue.bytChanges = bytChanges
        inValue.bytInvoiceChanges = bytInvoiceChanges
        inValue.bIsLayawaySale = bIsLayawaySale
        inValue.bIsSaleReturn = bIsSaleReturn
        inValue.iLoginSiteID = iLoginSiteID
        inValue.iLoginEmployeeID = iLoginEmployeeID
        inValue.iWorkstationID = iWorkstationID
        inValue.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
        inValue.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        inValue.strDealerCode = strDealerCode
        ' The interface cast sends this through the hidden request-form member, which reaches the
        ' channel only once.
        Dim retVal As EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderRetailSaveAndReturnByte(inValue)
        ' Returns only the byte array from SaleOrderRetailSaveAndReturnByteResult and drops the
        ' rest of the response.
        Return retVal.SaleOrderRetailSaveAndReturnByteResult
    End Function
    
    ''' <summary>
    ''' Passes the sale-save request to the channel's async operation and returns its task
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderRetailSaveAndReturnByteAsync(ByVal request As EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSaveAndReturnByteAsync
        Return MyBase.Channel.SaleOrderRetailSaveAndReturnByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same eleven-field request as the synchronous overload, but the task yields the
    ''' whole response, not the byte array.
    ''' </summary>
    Public Function SaleOrderRetailSaveAndReturnByteAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteRequest = New EmailReaderService.ws.SaleOrderRetailSaveAndReturnByteRequest()
        inValue.bytChanges = bytChanges
        inValue.bytInvoiceChanges = bytInvoiceChanges
        inValue.bIsLayawaySale = bIsLayawaySale
        inValue.bIsSaleReturn = bIsSaleReturn
        inValue.iLoginSiteID = iLoginSiteID
        inValue.iLoginEmployeeID = iLoginEmployeeID
        inValue.iWorkstationID = iWorkstationID
        inValue.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
        inValue.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface cast so the async sale save uses the same channel path as the
        ' hidden request-form member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderRetailSaveAndReturnByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-form member for the minimum sale save: it implements the interface member and passes
    ''' the request object straight to the channel, returning the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderRetailSaveAndReturnMinimum(ByVal request As EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumRequest) As EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSaveAndReturnMinimum
        Return MyBase.Channel.SaleOrderRetailSaveAndReturnMinimum(request)
    End Function
    
End Class
