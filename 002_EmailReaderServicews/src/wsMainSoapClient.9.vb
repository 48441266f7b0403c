
' Forwards calls for the wsMainSoap contract to the channel that ClientBase keeps, with one
' blocking method and one Task-returning method per service operation. Most methods pass their
' arguments to MyBase.Channel in the same order and return the service's result unchanged, whether
' a DataSet, an Integer, a Boolean, an Object or bytes. Four operations (SaveCampaignCompressed,
' CampaignLookUpList, CampaignProspectListSave and CampaignProspectList) also have a
' parameter-list form. That form packs its arguments into a request message, sends it through the
' wsMainSoap interface, and copies the response's out values back into ByRef arguments. This class
' declares no fields, so the only state its calls share is the channel that the ClientBase
' instance holds.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Wrapper over the message-contract form of this operation. The byte arrays pass through
    ''' unchanged in both directions, and this client does no compression or decompression of
    ''' its own. iErrorCount works both ways: the caller's value is sent, then replaced with the
    ''' count the service returns.
    ''' </summary>
    Public Function SaveCampaignCompressed(ByVal arrData() As Byte, ByRef iErrorCount As Integer, ByVal strDealerCode As String) As Byte()
        ' A new request object is built on each call, so no value from an earlier call's message
        ' is reused. Only the fields assigned below carry the caller's arguments.
        Dim inValue As EmailReaderService.ws.SaveCampaignCompressedRequest = New EmailReaderService.ws.SaveCampaignCompressedRequest()
        ' arrData is passed on without any check. A Nothing array goes into the request as it is,
        ' and the service decides what an absent payload means.
        inValue.arrData = arrData
        ' The count sent is whatever the caller's variable holds now. For example, a variable left
        ' at 2 by an earlier call sends 2, not 0, so reset it first if the service should start
        ' from a fresh count.
        inValue.iErrorCount = iErrorCount
        inValue.strDealerCode = strDealerCode
        ' The cast to wsMainSoap routes the call to the interface method that takes the whole
        ' request message. That way one response object carries both the result bytes and the
        ' updated error count.
        Dim retVal As EmailReaderService.ws.SaveCampaignCompressedResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaveCampaignCompressed(inValue)
        ' This runs only when the call returns normally. If the call throws, the caller's
        ' iErrorCount keeps the value it had before the call.
        iErrorCount = retVal.iErrorCount
        ' iErrorCount is written before this Return runs. For example, a caller that passes 0 and
        ' gets a response count of 5 finds 5 in its variable by the time it can look at the
        ' returned array.
        Return retVal.SaveCampaignCompressedResult
    End Function
    
    ''' <summary>
    ''' For this operation the async form exists only as the request/response message. A ByRef
    ''' count could not be filled in before the Task completes, so the caller reads iErrorCount
    ''' from the response object once the task finishes.
    ''' </summary>
    Public Function SaveCampaignCompressedAsync(ByVal request As EmailReaderService.ws.SaveCampaignCompressedRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveCampaignCompressedResponse) Implements EmailReaderService.ws.wsMainSoap.SaveCampaignCompressedAsync
        ' Calls the channel directly instead of using the interface cast from the blocking
        ' wrapper. No parameter-list async overload exists, so the caller builds the
        ' SaveCampaignCompressedRequest and reads the result bytes and count from the response.
        Return MyBase.Channel.SaveCampaignCompressedAsync(request)
    End Function
    
    ''' <summary>
    ''' Every filter is sent on every call, with no optional parameters. dtStartDate and
    ''' dtEndDate are value types and cannot be Nothing: passing Nothing sends Date.MinValue, so
    ''' any "no date" meaning rests on how the service reads that value.
    ''' </summary>
    Public Function CampaignSearch(ByVal CampaignID As Integer, ByVal sName As String, ByVal sCampaignCode As String, ByVal iCampaignStatusID As Integer, ByVal iCampaignChannelID As Integer, ByVal iCampaignCategoryID As Integer, ByVal iCampaignGroupID As Integer, ByVal iCallListAllocationTypeID As Integer, ByVal sManagerEmployee As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal bNotCompleted As Boolean, ByVal strOwnerName As String, ByVal iLoginUserID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignSearch
        ' ClientBase creates the channel on first use. Once the client is faulted, later calls
        ' through Channel fail until a new client instance is made.
        Return MyBase.Channel.CampaignSearch(CampaignID, sName, sCampaignCode, iCampaignStatusID, iCampaignChannelID, iCampaignCategoryID, iCampaignGroupID, iCallListAllocationTypeID, sManagerEmployee, dtStartDate, dtEndDate, strDealerCode, bNotCompleted, strOwnerName, iLoginUserID)
    End Function
    
    ''' <summary>
    ''' The channel's Task is returned without being awaited, so the caller must await or
    ''' otherwise observe it to see the result or any failure.
    ''' </summary>
    Public Function CampaignSearchAsync(ByVal CampaignID As Integer, ByVal sName As String, ByVal sCampaignCode As String, ByVal iCampaignStatusID As Integer, ByVal iCampaignChannelID As Integer, ByVal iCampaignCategoryID As Integer, ByVal iCampaignGroupID As Integer, ByVal iCallListAllocationTypeID As Integer, ByVal sManagerEmployee As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal bNotCompleted As Boolean, ByVal strOwnerName As String, ByVal iLoginUserID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignSearchAsync
        ' The argument order matches CampaignSearch exactly. Six Integer filters sit in a row, so
        ' swapping two of them (iCampaignStatusID and iCampaignChannelID, say) still compiles and
        ' sends each value as the other filter. Keep both methods in step when either changes.
        Return MyBase.Channel.CampaignSearchAsync(CampaignID, sName, sCampaignCode, iCampaignStatusID, iCampaignChannelID, iCampaignCategoryID, iCampaignGroupID, iCallListAllocationTypeID, sManagerEmployee, dtStartDate, dtEndDate, strDealerCode, bNotCompleted, strOwnerName, iLoginUserID)
    End Function
    
    ''' <summary>
    ''' Every operation in this class takes strDealerCode. The client keeps no dealer of its
    ''' own, so each call is scoped only by the value passed in.
    ''' </summary>
    Public Function CampaignCodeValidation(ByVal CampaignCode As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignCodeValidation
        ' The DataSet comes back as received. This client does not look at its tables or reduce
        ' them to a pass or fail value, so the caller reads the outcome from the rows.
        Return MyBase.Channel.CampaignCodeValidation(CampaignCode, CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignCodeValidation, with the same three arguments in the same order. The
    ''' DataSet arrives as the Task's result once the service replies.
    ''' </summary>
    Public Function CampaignCodeValidationAsync(ByVal CampaignCode As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignCodeValidationAsync
        Return MyBase.Channel.CampaignCodeValidationAsync(CampaignCode, CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CampaignCode and CampaignName are adjacent String parameters. Passing them in the wrong
    ''' order compiles without a warning and sends each text in the other's slot, so check the order
    ''' at call sites.
    ''' </summary>
    Public Function CampaignCodeAndNameValidation(ByVal CampaignCode As String, ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignCodeAndNameValidation
        Return MyBase.Channel.CampaignCodeAndNameValidation(CampaignCode, CampaignName, CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignCodeAndNameValidation. The same adjacent-string ordering rule applies,
    ''' because the arguments go to the channel in declared order.
    ''' </summary>
    Public Function CampaignCodeAndNameValidationAsync(ByVal CampaignCode As String, ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignCodeAndNameValidationAsync
        Return MyBase.Channel.CampaignCodeAndNameValidationAsync(CampaignCode, CampaignName, CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as CampaignCodeValidation, with the name in place of the code. CampaignID stays
    ''' second, and the DataSet is returned unread.
    ''' </summary>
    Public Function CampaignNameValidation(ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignNameValidation
        Return MyBase.Channel.CampaignNameValidation(CampaignName, CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignNameValidation. The caller awaits it to get the DataSet or to see any
    ''' exception from the call.
    ''' </summary>
    Public Function CampaignNameValidationAsync(ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignNameValidationAsync
        Return MyBase.Channel.CampaignNameValidationAsync(CampaignName, CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends only the campaign ID and dealer code. The blocking form keeps the calling thread
    ''' waiting until the service replies or the binding's timeout ends the call with an exception.
    ''' </summary>
    Public Function CampaignProspectAccountManagerList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignProspectAccountManagerList
        Return MyBase.Channel.CampaignProspectAccountManagerList(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignProspectAccountManagerList, taking the same two arguments.
    ''' </summary>
    Public Function CampaignProspectAccountManagerListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignProspectAccountManagerListAsync
        Return MyBase.Channel.CampaignProspectAccountManagerListAsync(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a DataSet. CampaignProspectList further down is a separate operation that returns
    ''' raw bytes and has ByRef out values, so the two cannot be swapped for each other.
    ''' </summary>
    Public Function ListCampaignProspectList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCampaignProspectList
        Return MyBase.Channel.ListCampaignProspectList(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of ListCampaignProspectList. Its result is a DataSet, like the blocking form's.
    ''' </summary>
    Public Function ListCampaignProspectListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCampaignProspectListAsync
        Return MyBase.Channel.ListCampaignProspectListAsync(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameters are OwnerID and then ProspectTypeID, both Integers. Reversing them at a call
    ''' site compiles and sends the wrong filter in each position.
    ''' </summary>
    Public Function CampaignProspectListByCustomerLeadID(ByVal OwnerID As Integer, ByVal ProspectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignProspectListByCustomerLeadID
        Return MyBase.Channel.CampaignProspectListByCustomerLeadID(OwnerID, ProspectTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignProspectListByCustomerLeadID, with the same OwnerID-then-ProspectTypeID
    ''' order.
    ''' </summary>
    Public Function CampaignProspectListByCustomerLeadIDAsync(ByVal OwnerID As Integer, ByVal ProspectTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignProspectListByCustomerLeadIDAsync
        Return MyBase.Channel.CampaignProspectListByCustomerLeadIDAsync(OwnerID, ProspectTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the campaign ID and dealer code only, and returns the service's DataSet without
    ''' changes.
    ''' </summary>
    Public Function CampaignProspectListAdvancedAllocationDetailList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignProspectListAdvancedAllocationDetailList
        Return MyBase.Channel.CampaignProspectListAdvancedAllocationDetailList(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignProspectListAdvancedAllocationDetailList.
    ''' </summary>
    Public Function CampaignProspectListAdvancedAllocationDetailListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignProspectListAdvancedAllocationDetailListAsync
        Return MyBase.Channel.CampaignProspectListAdvancedAllocationDetailListAsync(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced hides the request-message overload from IntelliSense, steering callers to the
    ''' parameter-list overload below. Both reach the same service operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CampaignLookUpList(ByVal request As EmailReaderService.ws.CampaignLookUpListRequest) As EmailReaderService.ws.CampaignLookUpListResponse Implements EmailReaderService.ws.wsMainSoap.CampaignLookUpList
        ' Forwards the message unchanged and does no ByRef copy-back. A caller of this overload
        ' reads bUnallocated and intRecordCount from the returned response object.
        Return MyBase.Channel.CampaignLookUpList(request)
    End Function
    
    ''' <summary>
    ''' Flattened form of the CampaignLookUpList message. bUnallocated and intRecordCount are
    ''' ByRef, so their current values go out on the request and are overwritten from the
    ''' response. A caller that reuses the same variables across calls therefore sends the
    ''' previous call's results unless it resets them. The result is raw bytes, not a DataSet,
    ''' and this client does not decode them.
    ''' </summary>
    Public Function CampaignLookUpList(ByVal CampaignID As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByRef bUnallocated As Boolean, ByRef intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String) As Byte()
        ' Each of the 17 parameters maps to a request field of the same name, one assignment each.
        ' A parameter added to this method also needs its assignment here; otherwise the field
        ' keeps whatever the request constructor left in it.
        Dim inValue As EmailReaderService.ws.CampaignLookUpListRequest = New EmailReaderService.ws.CampaignLookUpListRequest()
        inValue.CampaignID = CampaignID
        inValue.intProspectTypeID = intProspectTypeID
        inValue.intCallListAllocationDetailId = intCallListAllocationDetailId
        ' The free-text string and the ID-list string go out as given. This method does not trim
        ' them, split the list or supply a separator, so the list format is whatever the caller
        ' built.
        inValue.strFreeTextSearch = strFreeTextSearch
        inValue.strCampaignProspectIdList = strCampaignProspectIdList
        inValue.intCampaignProspectStatusID = intCampaignProspectStatusID
        inValue.intAgeOver = intAgeOver
        ' intTopRowCount is not range-checked. Zero or a negative number is sent as it is, and the
        ' service's handling of it decides how many rows come back.
        inValue.intTopRowCount = intTopRowCount
        inValue.bToday = bToday
        inValue.bUseOwner = bUseOwner
        inValue.OwnerID = OwnerID
        inValue.bProcessed = bProcessed
        inValue.bUnallocated = bUnallocated
        inValue.intRecordCount = intRecordCount
        inValue.intSiteID = intSiteID
        inValue.bDisplayOtherCampaigns = bDisplayOtherCampaigns
        ' strDealerCode is the last field set, and with it the request holds every argument before
        ' the single service call below.
        inValue.strDealerCode = strDealerCode
        ' Through the interface cast this resolves to the request-message overload, which
        ' forwards to the channel. It does not resolve back to this parameter-list method, so
        ' there is no recursion.
        Dim retVal As EmailReaderService.ws.CampaignLookUpListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CampaignLookUpList(inValue)
        ' The out values are copied back only after a successful call. On an exception both
        ' ByRef arguments keep whatever the caller passed in.
        bUnallocated = retVal.bUnallocated
        ' For example, a caller passing intRecordCount = 0 that receives 42 ends with 42 in its
        ' variable. bUnallocated is overwritten the same way from the response on the line above.
        intRecordCount = retVal.intRecordCount
        ' The byte array is handed back exactly as the response holds it. A Nothing result passes
        ' through with no check.
        Return retVal.CampaignLookUpListResult
    End Function
    
    ''' <summary>
    ''' As with SaveCampaignCompressedAsync, bUnallocated and intRecordCount come back only on
    ''' the response object. Nothing is written to caller variables.
    ''' </summary>
    Public Function CampaignLookUpListAsync(ByVal request As EmailReaderService.ws.CampaignLookUpListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CampaignLookUpListResponse) Implements EmailReaderService.ws.wsMainSoap.CampaignLookUpListAsync
        ' Task form of the message overload. The Task completes with the whole
        ' CampaignLookUpListResponse, holding the byte result and both out values.
        Return MyBase.Channel.CampaignLookUpListAsync(request)
    End Function
    
    ''' <summary>
    ''' Passes the channel ID through. The returned DataSet is whatever the service selects for that
    ''' ID and dealer.
    ''' </summary>
    Public Function CampaignChannelList(ByVal CampaignChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignChannelList
        Return MyBase.Channel.CampaignChannelList(CampaignChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignChannelList.
    ''' </summary>
    Public Function CampaignChannelListAsync(ByVal CampaignChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignChannelListAsync
        Return MyBase.Channel.CampaignChannelListAsync(CampaignChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same one-ID-plus-dealer shape as CampaignChannelList, but for campaign statuses.
    ''' </summary>
    Public Function CampaignStatusList(ByVal CampaignStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignStatusList
        Return MyBase.Channel.CampaignStatusList(CampaignStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignStatusList.
    ''' </summary>
    Public Function CampaignStatusListAsync(ByVal CampaignStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignStatusListAsync
        Return MyBase.Channel.CampaignStatusListAsync(CampaignStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the allocation ID and dealer code, and returns the DataSet as received.
    ''' </summary>
    Public Function CallListAllocationList(ByVal CallListAllocationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallListAllocationList
        Return MyBase.Channel.CallListAllocationList(CallListAllocationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CallListAllocationList.
    ''' </summary>
    Public Function CallListAllocationListAsync(ByVal CallListAllocationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallListAllocationListAsync
        Return MyBase.Channel.CallListAllocationListAsync(CallListAllocationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lookup by allocation option ID, with the same two-argument shape as CallListAllocationList.
    ''' </summary>
    Public Function CallListAllocationOptionList(ByVal CallListAllocationOptionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallListAllocationOptionList
        Return MyBase.Channel.CallListAllocationOptionList(CallListAllocationOptionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CallListAllocationOptionList.
    ''' </summary>
    Public Function CallListAllocationOptionListAsync(ByVal CallListAllocationOptionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallListAllocationOptionListAsync
        Return MyBase.Channel.CallListAllocationOptionListAsync(CallListAllocationOptionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' AllocationType is a plain Integer here, with no enum or range check. Any value compiles and
    ''' is sent to the service unchanged.
    ''' </summary>
    Public Function AllocationOptionListForOriginatingSiteAndAccountManager(ByVal CampaignID As Integer, ByVal AllocationType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AllocationOptionListForOriginatingSiteAndAccountManager
        Return MyBase.Channel.AllocationOptionListForOriginatingSiteAndAccountManager(CampaignID, AllocationType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of AllocationOptionListForOriginatingSiteAndAccountManager, with the same
    ''' unchecked AllocationType.
    ''' </summary>
    Public Function AllocationOptionListForOriginatingSiteAndAccountManagerAsync(ByVal CampaignID As Integer, ByVal AllocationType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AllocationOptionListForOriginatingSiteAndAccountManagerAsync
        Return MyBase.Channel.AllocationOptionListForOriginatingSiteAndAccountManagerAsync(CampaignID, AllocationType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's DataSet for the campaign's attachments. The attachment content is not
    ''' fetched or decoded by this client.
    ''' </summary>
    Public Function CampaignAttachmentList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignAttachmentList
        Return MyBase.Channel.CampaignAttachmentList(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignAttachmentList.
    ''' </summary>
    Public Function CampaignAttachmentListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignAttachmentListAsync
        Return MyBase.Channel.CampaignAttachmentListAsync(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is sent whole and the service's Integer is returned as it is. This client gives
    ''' that number no meaning and does not compare it with the DataSet's row count.
    ''' </summary>
    Public Function SaveCommunicationHistoryForMarketingCampaign(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveCommunicationHistoryForMarketingCampaign
        Return MyBase.Channel.SaveCommunicationHistoryForMarketingCampaign(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SaveCommunicationHistoryForMarketingCampaign. The Integer becomes the Task's
    ''' result.
    ''' </summary>
    Public Function SaveCommunicationHistoryForMarketingCampaignAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveCommunicationHistoryForMarketingCampaignAsync
        Return MyBase.Channel.SaveCommunicationHistoryForMarketingCampaignAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' One of three built-query lookups: by name here, by ID in BuiltQueryListById, and by campaign
    ''' in BuiltQueryListByCampaignId. Each is a separate service operation.
    ''' </summary>
    Public Function BuiltQueryList(ByVal strQueryName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BuiltQueryList
        Return MyBase.Channel.BuiltQueryList(strQueryName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of BuiltQueryList, which looks up by query name.
    ''' </summary>
    Public Function BuiltQueryListAsync(ByVal strQueryName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BuiltQueryListAsync
        Return MyBase.Channel.BuiltQueryListAsync(strQueryName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up a built query by its Integer ID instead of its name, and returns the DataSet
    ''' unchanged.
    ''' </summary>
    Public Function BuiltQueryListById(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BuiltQueryListById
        Return MyBase.Channel.BuiltQueryListById(intBuiltQueryId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of BuiltQueryListById.
    ''' </summary>
    Public Function BuiltQueryListByIdAsync(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BuiltQueryListByIdAsync
        Return MyBase.Channel.BuiltQueryListByIdAsync(intBuiltQueryId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists built queries tied to one campaign ID, as a separate operation from the name and ID
    ''' lookups.
    ''' </summary>
    Public Function BuiltQueryListByCampaignId(ByVal intCampaignId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BuiltQueryListByCampaignId
        Return MyBase.Channel.BuiltQueryListByCampaignId(intCampaignId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of BuiltQueryListByCampaignId.
    ''' </summary>
    Public Function BuiltQueryListByCampaignIdAsync(ByVal intCampaignId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BuiltQueryListByCampaignIdAsync
        Return MyBase.Channel.BuiltQueryListByCampaignIdAsync(intCampaignId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean as it is. This check and a later SaveBuiltQuery are two
    ''' independent calls, and this client does nothing to link them.
    ''' </summary>
    Public Function CheckQueryNameExistency(ByVal strQueryName As String, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckQueryNameExistency
        Return MyBase.Channel.CheckQueryNameExistency(strQueryName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CheckQueryNameExistency. The Boolean is available only after the Task
    ''' completes.
    ''' </summary>
    Public Function CheckQueryNameExistencyAsync(ByVal strQueryName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckQueryNameExistencyAsync
        Return MyBase.Channel.CheckQueryNameExistencyAsync(strQueryName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The whole DataSet is sent and a DataSet comes back. The returned one is a separate
    ''' object, so the caller's dsSource is not updated by this call.
    ''' </summary>
    Public Function SaveBuiltQuery(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveBuiltQuery
        ' A common pattern is to replace the caller's reference with the result, for example ds =
        ' client.SaveBuiltQuery(ds, code), so later edits work on the DataSet the service sent
        ' back.
        Return MyBase.Channel.SaveBuiltQuery(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SaveBuiltQuery. The saved DataSet is the Task's result, and dsSource is again
    ''' left as it was.
    ''' </summary>
    Public Function SaveBuiltQueryAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveBuiltQueryAsync
        Return MyBase.Channel.SaveBuiltQueryAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The SQL text goes to the service exactly as the caller built it. This method adds no
    ''' parameters, quoting or checks, and returns the service's Integer.
    ''' </summary>
    Public Function CountQueryResult(ByVal strSql As String, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.CountQueryResult
        Return MyBase.Channel.CountQueryResult(strSql, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CountQueryResult, passing strSql through in the same way.
    ''' </summary>
    Public Function CountQueryResultAsync(ByVal strSql As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.CountQueryResultAsync
        Return MyBase.Channel.CountQueryResultAsync(strSql, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reads the configuration rows for one built query ID. SaveBuiltQueryConfiguration is the
    ''' matching write call.
    ''' </summary>
    Public Function BuiltQueryConfigurationList(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BuiltQueryConfigurationList
        Return MyBase.Channel.BuiltQueryConfigurationList(intBuiltQueryId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of BuiltQueryConfigurationList.
    ''' </summary>
    Public Function BuiltQueryConfigurationListAsync(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BuiltQueryConfigurationListAsync
        Return MyBase.Channel.BuiltQueryConfigurationListAsync(intBuiltQueryId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' As with SaveBuiltQuery, the caller's DataSet is not updated in place. Read any saved
    ''' values from the returned DataSet.
    ''' </summary>
    Public Function SaveBuiltQueryConfiguration(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveBuiltQueryConfiguration
        ' Like the other save calls, this sends the whole DataSet on every call, even if only a
        ' few rows changed, because this method does not filter it.
        Return MyBase.Channel.SaveBuiltQueryConfiguration(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SaveBuiltQueryConfiguration.
    ''' </summary>
    Public Function SaveBuiltQueryConfigurationAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveBuiltQueryConfigurationAsync
        Return MyBase.Channel.SaveBuiltQueryConfigurationAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The order is query type ID and then base query ID. Both are Integers, so a swap compiles
    ''' silently.
    ''' </summary>
    Public Function BaseQueryList(ByVal intQueryTypeId As Integer, ByVal intBaseQueryId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BaseQueryList
        Return MyBase.Channel.BaseQueryList(intQueryTypeId, intBaseQueryId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of BaseQueryList, with the same type-then-base order.
    ''' </summary>
    Public Function BaseQueryListAsync(ByVal intQueryTypeId As Integer, ByVal intBaseQueryId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BaseQueryListAsync
        Return MyBase.Channel.BaseQueryListAsync(intQueryTypeId, intBaseQueryId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three Integer IDs in the order section, type, base. This differs from BaseQueryList, which
    ''' has no section and puts type first, so check the position of each argument when copying
    ''' calls between the two.
    ''' </summary>
    Public Function QueryFilterFieldList(ByVal intFilterSectionId As Integer, ByVal intQueryTypeID As Integer, ByVal intBaseQueryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.QueryFilterFieldList
        Return MyBase.Channel.QueryFilterFieldList(intFilterSectionId, intQueryTypeID, intBaseQueryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of QueryFilterFieldList, keeping the section, type, base order.
    ''' </summary>
    Public Function QueryFilterFieldListAsync(ByVal intFilterSectionId As Integer, ByVal intQueryTypeID As Integer, ByVal intBaseQueryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.QueryFilterFieldListAsync
        Return MyBase.Channel.QueryFilterFieldListAsync(intFilterSectionId, intQueryTypeID, intBaseQueryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Runs a lookup chosen by filter field ID. ExecuteLookUpQueryString runs one from query text
    ''' instead.
    ''' </summary>
    Public Function ExecuteLookUpQuery(ByVal intQueryFilterFieldId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExecuteLookUpQuery
        Return MyBase.Channel.ExecuteLookUpQuery(intQueryFilterFieldId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of ExecuteLookUpQuery.
    ''' </summary>
    Public Function ExecuteLookUpQueryAsync(ByVal intQueryFilterFieldId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExecuteLookUpQueryAsync
        Return MyBase.Channel.ExecuteLookUpQueryAsync(intQueryFilterFieldId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The query text is forwarded unchanged with the dealer code, and the resulting DataSet is
    ''' returned as received.
    ''' </summary>
    Public Function ExecuteLookUpQueryString(ByVal strQuery As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExecuteLookUpQueryString
        Return MyBase.Channel.ExecuteLookUpQueryString(strQuery, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of ExecuteLookUpQueryString, passing strQuery through in the same way.
    ''' </summary>
    Public Function ExecuteLookUpQueryStringAsync(ByVal strQuery As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExecuteLookUpQueryStringAsync
        Return MyBase.Channel.ExecuteLookUpQueryStringAsync(strQuery, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists operators for one field ID. The DataSet is passed back without changes.
    ''' </summary>
    Public Function DataTypeOperatorListByFieldId(ByVal intFieldId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DataTypeOperatorListByFieldId
        Return MyBase.Channel.DataTypeOperatorListByFieldId(intFieldId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of DataTypeOperatorListByFieldId.
    ''' </summary>
    Public Function DataTypeOperatorListByFieldIdAsync(ByVal intFieldId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DataTypeOperatorListByFieldIdAsync
        Return MyBase.Channel.DataTypeOperatorListByFieldIdAsync(intFieldId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' intResultType is Short in the contract. Under Option Strict On, an Integer argument
    ''' needs an explicit narrowing conversion, which overflows above 32767.
    ''' </summary>
    Public Function QueryResultFieldList(ByVal intQueryTypeId As Integer, ByVal intResultType As Short, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.QueryResultFieldList
        ' Under Option Strict Off an Integer argument converts implicitly. A value such as 40000
        ' then throws OverflowException at the call site, before any message is sent.
        Return MyBase.Channel.QueryResultFieldList(intQueryTypeId, intResultType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task form also takes intResultType As Short, so the same narrowing rule applies to its
    ''' callers.
    ''' </summary>
    Public Function QueryResultFieldListAsync(ByVal intQueryTypeId As Integer, ByVal intResultType As Short, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.QueryResultFieldListAsync
        Return MyBase.Channel.QueryResultFieldListAsync(intQueryTypeId, intResultType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strTableName is sent as its own string next to the query. This client does not use it to
    ''' rename or pick tables in the returned DataSet.
    ''' </summary>
    Public Function GetProspectQueryResult(ByVal strQuery As String, ByVal strTableName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetProspectQueryResult
        Return MyBase.Channel.GetProspectQueryResult(strQuery, strTableName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of GetProspectQueryResult, with the query and table name in the same order.
    ''' </summary>
    Public Function GetProspectQueryResultAsync(ByVal strQuery As String, ByVal strTableName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetProspectQueryResultAsync
        Return MyBase.Channel.GetProspectQueryResultAsync(strQuery, strTableName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A separate operation from CountQueryResult, though both take query text and return an
    ''' Integer. Calling one does not call the other.
    ''' </summary>
    Public Function GetProspectQueryCount(ByVal strQuery As String, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.GetProspectQueryCount
        Return MyBase.Channel.GetProspectQueryCount(strQuery, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of GetProspectQueryCount.
    ''' </summary>
    Public Function GetProspectQueryCountAsync(ByVal strQuery As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.GetProspectQueryCountAsync
        Return MyBase.Channel.GetProspectQueryCountAsync(strQuery, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden the same way as the CampaignLookUpList message overload. The parameter-list
    ''' overload below is the intended entry point.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CampaignProspectListSave(ByVal request As EmailReaderService.ws.CampaignProspectListSaveRequest) As EmailReaderService.ws.CampaignProspectListSaveResponse Implements EmailReaderService.ws.wsMainSoap.CampaignProspectListSave
        ' No copy-back happens here. Callers of this overload read iErrorCount from the returned
        ' response object.
        Return MyBase.Channel.CampaignProspectListSave(request)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean result and also replaces iErrorCount from the response. A
    ''' caller needs both values, because the Boolean alone does not carry the error count.
    ''' </summary>
    Public Function CampaignProspectListSave(ByVal dsSource As System.Data.DataSet, ByRef iErrorCount As Integer, ByVal strDealerCode As String) As Boolean
        ' A new request is built on each call. Only dsSource, iErrorCount and strDealerCode are
        ' assigned, and they travel together in one message.
        Dim inValue As EmailReaderService.ws.CampaignProspectListSaveRequest = New EmailReaderService.ws.CampaignProspectListSaveRequest()
        inValue.dsSource = dsSource
        inValue.iErrorCount = iErrorCount
        inValue.strDealerCode = strDealerCode
        ' Resolves to the request-message overload above, which passes the message to the channel,
        ' so the service is called once per invocation.
        Dim retVal As EmailReaderService.ws.CampaignProspectListSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CampaignProspectListSave(inValue)
        ' Not reached if the call throws, so iErrorCount then still holds the caller's
        ' original value.
        iErrorCount = retVal.iErrorCount
        ' For example, iErrorCount 0 going in, with a response of True and a count of 4, gives
        ' back True and leaves 4 in the variable. The code does not tie the Boolean to the count.
        Return retVal.CampaignProspectListSaveResult
    End Function
    
    ''' <summary>
    ''' The error count arrives on the response object, not through a ByRef argument, because
    ''' the Task completes after this method has already returned.
    ''' </summary>
    Public Function CampaignProspectListSaveAsync(ByVal request As EmailReaderService.ws.CampaignProspectListSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CampaignProspectListSaveResponse) Implements EmailReaderService.ws.wsMainSoap.CampaignProspectListSaveAsync
        ' Hands the caller-built request to the channel unchanged. Set iErrorCount on the request
        ' first if the service should receive a starting value.
        Return MyBase.Channel.CampaignProspectListSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' Hidden from IntelliSense like the other message overloads. It is still the method the
    ''' parameter-list overload dispatches to.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CampaignProspectList(ByVal request As EmailReaderService.ws.CampaignProspectListRequest) As EmailReaderService.ws.CampaignProspectListResponse Implements EmailReaderService.ws.wsMainSoap.CampaignProspectList
        ' Forwards the message without unpacking it. Unlike the parameter-list overload, nothing
        ' is written back to caller variables.
        Return MyBase.Channel.CampaignProspectList(request)
    End Function
    
    ''' <summary>
    ''' Same parameter list as CampaignLookUpList, but a different service operation with its
    ''' own request type. The campaign field is named intCampaignId here and CampaignID there,
    ''' so assignments copied between the two methods will not compile. The ByRef rules for
    ''' bUnallocated and intRecordCount are the same as there.
    ''' </summary>
    Public Function CampaignProspectList(ByVal intCampaignId As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByRef bUnallocated As Boolean, ByRef intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.CampaignProspectListRequest = New EmailReaderService.ws.CampaignProspectListRequest()
        inValue.intCampaignId = intCampaignId
        inValue.intProspectTypeID = intProspectTypeID
        inValue.intCallListAllocationDetailId = intCallListAllocationDetailId
        inValue.strFreeTextSearch = strFreeTextSearch
        inValue.strCampaignProspectIdList = strCampaignProspectIdList
        inValue.intCampaignProspectStatusID = intCampaignProspectStatusID
        inValue.intAgeOver = intAgeOver
        inValue.intTopRowCount = intTopRowCount
        inValue.bToday = bToday
        inValue.bUseOwner = bUseOwner
        inValue.OwnerID = OwnerID
        inValue.bProcessed = bProcessed
        ' The incoming out values go here as well, for example False and 0 from a fresh caller, or
        ' the previous call's values when the variables are reused.
        inValue.bUnallocated = bUnallocated
        inValue.intRecordCount = intRecordCount
        inValue.intSiteID = intSiteID
        inValue.bDisplayOtherCampaigns = bDisplayOtherCampaigns
        inValue.strDealerCode = strDealerCode
        ' The interface cast resolves to the request-message overload above, not back to this
        ' parameter-list method.
        Dim retVal As EmailReaderService.ws.CampaignProspectListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CampaignProspectList(inValue)
        ' bUnallocated is overwritten with the service's flag, so a caller that sent True may get
        ' False back.
        bUnallocated = retVal.bUnallocated
        ' As in CampaignLookUpList, both out values are written back only when the call
        ' returns without throwing.
        intRecordCount = retVal.intRecordCount
        ' The raw byte result is returned as received. Decoding it is left to the caller, as with
        ' CampaignLookUpList.
        Return retVal.CampaignProspectListResult
    End Function
    
    ''' <summary>
    ''' Out values come back only on the response object. Set bUnallocated and intRecordCount on
    ''' the request explicitly if the service should receive them.
    ''' </summary>
    Public Function CampaignProspectListAsync(ByVal request As EmailReaderService.ws.CampaignProspectListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CampaignProspectListResponse) Implements EmailReaderService.ws.wsMainSoap.CampaignProspectListAsync
        ' The returned Task completes with a CampaignProspectListResponse holding
        ' CampaignProspectListResult and both out values.
        Return MyBase.Channel.CampaignProspectListAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, so every call for the same dealer sends the same message.
    ''' </summary>
    Public Function CampaignProspectStatusList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignProspectStatusList
        Return MyBase.Channel.CampaignProspectStatusList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignProspectStatusList.
    ''' </summary>
    Public Function CampaignProspectStatusListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignProspectStatusListAsync
        Return MyBase.Channel.CampaignProspectStatusListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-only lookup with the same shape as CampaignProspectStatusList. The method name is
    ''' used exactly as the contract declares it.
    ''' </summary>
    Public Function ProspecTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProspecTypeList
        Return MyBase.Channel.ProspecTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of ProspecTypeList.
    ''' </summary>
    Public Function ProspecTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProspecTypeListAsync
        Return MyBase.Channel.ProspecTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends userId and siteId as two Integers in that order. A swapped pair compiles and returns
    ''' the other combination's notifications.
    ''' </summary>
    Public Function PendingCallsNotifications(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PendingCallsNotifications
        Return MyBase.Channel.PendingCallsNotifications(userId, siteId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PendingCallsNotifications, with the same userId-then-siteId order.
    ''' </summary>
    Public Function PendingCallsNotificationsAsync(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PendingCallsNotificationsAsync
        Return MyBase.Channel.PendingCallsNotificationsAsync(userId, siteId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes no filter beyond the dealer code. The DataSet holds whatever the service returns for
    ''' that dealer.
    ''' </summary>
    Public Function UnAllocatedRenewals(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UnAllocatedRenewals
        Return MyBase.Channel.UnAllocatedRenewals(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of UnAllocatedRenewals.
    ''' </summary>
    Public Function UnAllocatedRenewalsAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UnAllocatedRenewalsAsync
        Return MyBase.Channel.UnAllocatedRenewalsAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists jobs by Integer ID. GetJobStatus and StartJobSchedule identify a job by name instead.
    ''' </summary>
    Public Function JobList(ByVal intJobId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.JobList
        Return MyBase.Channel.JobList(intJobId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of JobList.
    ''' </summary>
    Public Function JobListAsync(ByVal intJobId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.JobListAsync
        Return MyBase.Channel.JobListAsync(intJobId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The contract types the job status as Object, so the caller must check the runtime type
    ''' and convert the value. This client adds no typing or conversion.
    ''' </summary>
    Public Function GetJobStatus(ByVal strJobName As String, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.GetJobStatus
        ' Jobs are named by a string here, not by the Integer ID that JobList takes.
        Return MyBase.Channel.GetJobStatus(strJobName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The task result is Object as well, so the same check and conversion is needed after
    ''' awaiting.
    ''' </summary>
    Public Function GetJobStatusAsync(ByVal strJobName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.GetJobStatusAsync
        Return MyBase.Channel.GetJobStatusAsync(strJobName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strCampaignIdList is a single string, and nothing here builds or checks its format.
    ''' blnEnable and bRunNow are sent as separate flags, and the client does not combine or
    ''' validate them.
    ''' </summary>
    Public Function SaveJob(ByVal dsJob As System.Data.DataSet, ByVal strCampaignIdList As String, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveJob
        Return MyBase.Channel.SaveJob(dsJob, strCampaignIdList, blnEnable, bRunNow, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SaveJob, with the same five arguments in the same order.
    ''' </summary>
    Public Function SaveJobAsync(ByVal dsJob As System.Data.DataSet, ByVal strCampaignIdList As String, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveJobAsync
        Return MyBase.Channel.SaveJobAsync(dsJob, strCampaignIdList, blnEnable, bRunNow, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-only lookup of job schedules. SaveCampaignJobSchedule writes them back.
    ''' </summary>
    Public Function CampaignJobScheduleList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignJobScheduleList
        Return MyBase.Channel.CampaignJobScheduleList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of CampaignJobScheduleList.
    ''' </summary>
    Public Function CampaignJobScheduleListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignJobScheduleListAsync
        Return MyBase.Channel.CampaignJobScheduleListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The returned DataSet is distinct from dsSource. Take saved values from the return value,
    ''' not from the argument.
    ''' </summary>
    Public Function SaveCampaignJobSchedule(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveCampaignJobSchedule
        Return MyBase.Channel.SaveCampaignJobSchedule(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of SaveCampaignJobSchedule. Read the saved rows from the Task's result, not from
    ''' dsSource.
    ''' </summary>
    Public Function SaveCampaignJobScheduleAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveCampaignJobScheduleAsync
        Return MyBase.Channel.SaveCampaignJobScheduleAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Starts a schedule by job name and returns the service's Integer unchanged. This client does
    ''' not wait for the job or poll GetJobStatus.
    ''' </summary>
    Public Function StartJobSchedule(ByVal strJobName As String, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.StartJobSchedule
        Return MyBase.Channel.StartJobSchedule(strJobName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of StartJobSchedule. The Task completes when the service replies to the start
    ''' request.
    ''' </summary>
    Public Function StartJobScheduleAsync(ByVal strJobName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.StartJobScheduleAsync
        Return MyBase.Channel.StartJobScheduleAsync(strJobName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The start and end dates are non-nullable Date values, with the same Date.MinValue rule
    ''' as CampaignSearch. intSearchMode is passed through unchecked.
    ''' </summary>
    Public Function PreSalesPipelineSearch(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PreSalesPipelineSearch
        Return MyBase.Channel.PreSalesPipelineSearch(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PreSalesPipelineSearch. The same Date.MinValue rule applies to both dates.
    ''' </summary>
    Public Function PreSalesPipelineSearchAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PreSalesPipelineSearchAsync
        Return MyBase.Channel.PreSalesPipelineSearchAsync(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' LogedInEmployeeID and NetworkID follow the campaign and search mode, giving four Integers in
    ''' a row. Any reordering compiles, so check argument positions at call sites.
    ''' </summary>
    Public Function PreSalesPipelineHeader(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PreSalesPipelineHeader
        Return MyBase.Channel.PreSalesPipelineHeader(intCampaignID, intSearchMode, LogedInEmployeeID, NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PreSalesPipelineHeader, with the same four-Integer order.
    ''' </summary>
    Public Function PreSalesPipelineHeaderAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PreSalesPipelineHeaderAsync
        Return MyBase.Channel.PreSalesPipelineHeaderAsync(intCampaignID, intSearchMode, LogedInEmployeeID, NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Combines the date range of PreSalesPipelineSearch with the employee and network
    ''' identifiers of PreSalesPipelineHeader. All seven arguments are sent on every call.
    ''' </summary>
    Public Function PreSalesPipelineBody(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PreSalesPipelineBody
        Return MyBase.Channel.PreSalesPipelineBody(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, LogedInEmployeeID, NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PreSalesPipelineBody. All seven arguments are passed in the declared order.
    ''' </summary>
    Public Function PreSalesPipelineBodyAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PreSalesPipelineBodyAsync
        Return MyBase.Channel.PreSalesPipelineBodyAsync(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, LogedInEmployeeID, NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DateFrom and DateTo are strings here, unlike the Date parameters of
    ''' PreSalesPipelineSearch and PreSalesPipelineBody. Nothing here formats or parses them, so
    ''' the text format is exactly what the caller supplies. ProspectStatusID is also a string,
    ''' not an Integer.
    ''' </summary>
    Public Function PreSalePipelineDetailsList(ByVal CampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal RowType As Integer, ByVal OwnerID As Integer, ByVal ProspectStatusID As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PreSalePipelineDetailsList
        Return MyBase.Channel.PreSalePipelineDetailsList(CampaingID, DateFrom, DateTo, RowType, OwnerID, ProspectStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PreSalePipelineDetailsList. The date strings and ProspectStatusID are sent as
    ''' given.
    ''' </summary>
    Public Function PreSalePipelineDetailsListAsync(ByVal CampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal RowType As Integer, ByVal OwnerID As Integer, ByVal ProspectStatusID As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PreSalePipelineDetailsListAsync
        Return MyBase.Channel.PreSalePipelineDetailsListAsync(CampaingID, DateFrom, DateTo, RowType, OwnerID, ProspectStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dates are strings, as in PreSalePipelineDetailsList, and are sent exactly as given.
    ''' The other filters are plain Integers with no default value.
    ''' </summary>
    Public Function PreSalePipelineSaleOrderDetailList(ByVal iCampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal iSaleOrderStatusID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iEmployeeID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PreSalePipelineSaleOrderDetailList
        Return MyBase.Channel.PreSalePipelineSaleOrderDetailList(iCampaingID, DateFrom, DateTo, iSaleOrderStatusID, iSaleOrderTypeID, iEmployeeID, iGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of PreSalePipelineSaleOrderDetailList, with the same string dates and Integer
    ''' filters.
    ''' </summary>
    Public Function PreSalePipelineSaleOrderDetailListAsync(ByVal iCampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal iSaleOrderStatusID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iEmployeeID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PreSalePipelineSaleOrderDetailListAsync
        Return MyBase.Channel.PreSalePipelineSaleOrderDetailListAsync(iCampaingID, DateFrom, DateTo, iSaleOrderStatusID, iSaleOrderTypeID, iEmployeeID, iGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Both call dates are required Date values. Nothing here checks that the start date is
    ''' before the end date.
    ''' </summary>
    Public Function OutboundCallList(ByVal dtCallStartDate As Date, ByVal dtCallEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.OutboundCallList
        Return MyBase.Channel.OutboundCallList(dtCallStartDate, dtCallEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of OutboundCallList. As in the blocking form, the date order is not checked.
    ''' </summary>
    Public Function OutboundCallListAsync(ByVal dtCallStartDate As Date, ByVal dtCallEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.OutboundCallListAsync
        Return MyBase.Channel.OutboundCallListAsync(dtCallStartDate, dtCallEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reads lead-import fields for one field ID, and returns the DataSet unchanged.
    ''' </summary>
    Public Function LeadImportFieldList(ByVal intLeadImportFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldList
        Return MyBase.Channel.LeadImportFieldList(intLeadImportFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of LeadImportFieldList.
    ''' </summary>
    Public Function LeadImportFieldListAsync(ByVal intLeadImportFieldID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldListAsync
        Return MyBase.Channel.LeadImportFieldListAsync(intLeadImportFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three Integer IDs in the order field, rule, rule-field. A swap compiles silently and sends
    ''' the wrong ID in each slot.
    ''' </summary>
    Public Function LeadImportFieldListLeadImport_DuplicateValidationRuleList(ByVal intLeadImportFieldID As Integer, ByVal intDuplicateValidationRuleID As Integer, ByVal intLeadImportDuplicateValidationRuleFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldListLeadImport_DuplicateValidationRuleList
        Return MyBase.Channel.LeadImportFieldListLeadImport_DuplicateValidationRuleList(intLeadImportFieldID, intDuplicateValidationRuleID, intLeadImportDuplicateValidationRuleFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of LeadImportFieldListLeadImport_DuplicateValidationRuleList, with the same ID
    ''' order.
    ''' </summary>
    Public Function LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(ByVal intLeadImportFieldID As Integer, ByVal intDuplicateValidationRuleID As Integer, ByVal intLeadImportDuplicateValidationRuleFieldID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync
        Return MyBase.Channel.LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(intLeadImportFieldID, intDuplicateValidationRuleID, intLeadImportDuplicateValidationRuleFieldID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the configuration ID and then intCustomerType. intCustomerType is a plain Integer
    ''' passed through unchecked.
    ''' </summary>
    Public Function LeadImportFieldConfigurationList(ByVal intLeadImportFieldConfigurationID As Integer, ByVal intCustomerType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationList
        Return MyBase.Channel.LeadImportFieldConfigurationList(intLeadImportFieldConfigurationID, intCustomerType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of LeadImportFieldConfigurationList, the last operation in this class.
    ''' </summary>
    Public Function LeadImportFieldConfigurationListAsync(ByVal intLeadImportFieldConfigurationID As Integer, ByVal intCustomerType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadImportFieldConfigurationListAsync
        Return MyBase.Channel.LeadImportFieldConfigurationListAsync(intLeadImportFieldConfigurationID, intCustomerType, strDealerCode)
    End Function
End Class
