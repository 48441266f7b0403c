
' Forwards commission reconciliation, commission statement, resolve reason, head office return,
' stock return GRN, login lookup and sale data operations to a remote SOAP service through the
' channel held by the WCF ClientBase base class. Most members pass their arguments unchanged to
' MyBase.Channel and return its result, and each operation comes as a blocking call and a
' Task-returning call. Where the contract wraps parameters in a request message, a public overload
' fills a request object and calls the interface member through a cast of Me, so the call reaches
' the Implements method and then the channel. That overload then unpacks the response fields into
' its return value and any ByRef arguments. All calls share this instance's single channel, so
' they only succeed while the client is usable and not faulted.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocks the calling thread until the service replies, and returns the DataSet deserialised
    ''' from that reply. The client does not check, default or normalise the date range, status
    ''' codes or dealer code. If the end date is earlier than the start date, or an ID is zero, that
    ''' value goes to the service unchanged, and the service decides what it means.
    ''' </summary>
    Public Function ReconciliationCommisionClaimReport(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReconciliationCommisionClaimReport
        Return MyBase.Channel.ReconciliationCommisionClaimReport(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without awaiting it. The reply, and any error raised while the
    ''' service handles the call, reach the caller only when the Task is awaited or its result is
    ''' read. Parameter order and meaning match the blocking overload above.
    ''' </summary>
    Public Function ReconciliationCommisionClaimReportAsync(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReconciliationCommisionClaimReportAsync
        Return MyBase.Channel.ReconciliationCommisionClaimReportAsync(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as the reconciliation report plus IncludeDisconnectedComponents, placed just
    ''' before strDealerCode. iServiceprovider, iProductType and iCommisionPaidStatus are all
    ''' Integer, so swapping any two of them still compiles and sends wrong values. Keep the order
    ''' exactly as the contract declares it.
    ''' </summary>
    Public Function CommisionClaimReport(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal IncludeDisconnectedComponents As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommisionClaimReport
        Return MyBase.Channel.CommisionClaimReport(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, IncludeDisconnectedComponents, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the claim report. It is not awaited here, so errors from the remote call appear
    ''' only on the returned Task.
    ''' </summary>
    Public Function CommisionClaimReportAsync(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal IncludeDisconnectedComponents As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommisionClaimReportAsync
        Return MyBase.Channel.CommisionClaimReportAsync(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, IncludeDisconnectedComponents, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The resolve reason ID and dealer code pass straight through. The service alone decides which
    ''' rows a given ID value selects, including values such as zero, and the result comes back as
    ''' an untyped DataSet.
    ''' </summary>
    Public Function ResolveReasonList(ByVal iResolveReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ResolveReasonList
        Return MyBase.Channel.ResolveReasonList(iResolveReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the resolve reason list. The returned Task is the channel's own.
    ''' </summary>
    Public Function ResolveReasonListAsync(ByVal iResolveReasonID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ResolveReasonListAsync
        Return MyBase.Channel.ResolveReasonListAsync(iResolveReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is serialised and sent as a whole. The returned DataSet is built from the reply,
    ''' not from the caller's object. To see anything the service wrote back, such as generated
    ''' keys, the caller must read the returned set rather than dsChanges.
    ''' </summary>
    Public Function ResolveReasonUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ResolveReasonUpdate
        Return MyBase.Channel.ResolveReasonUpdate(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the resolve reason update. The caller's dsChanges is not refreshed when the
    ''' Task completes, so use the Task's result.
    ''' </summary>
    Public Function ResolveReasonUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ResolveReasonUpdateAsync
        Return MyBase.Channel.ResolveReasonUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code. Every statement map field row the service returns comes back in
    ''' one DataSet.
    ''' </summary>
    Public Function CommissionStatementMapFieldList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionStatementMapFieldList
        Return MyBase.Channel.CommissionStatementMapFieldList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the map field list. Nothing is cached on the client, so each call goes to the
    ''' service again.
    ''' </summary>
    Public Function CommissionStatementMapFieldListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionStatementMapFieldListAsync
        Return MyBase.Channel.CommissionStatementMapFieldListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The service provider ID and dealer code go to the service unchanged. The element list
    ''' returned is whatever the service reply holds.
    ''' </summary>
    Public Function CommissionStatementComElementList(ByVal iServiceProvider As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionStatementComElementList
        Return MyBase.Channel.CommissionStatementComElementList(iServiceProvider, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the element list, returned straight from the channel.
    ''' </summary>
    Public Function CommissionStatementComElementListAsync(ByVal iServiceProvider As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionStatementComElementListAsync
        Return MyBase.Channel.CommissionStatementComElementListAsync(iServiceProvider, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The configuration ID goes to the service as given. What a zero or unknown ID returns is
    ''' decided remotely.
    ''' </summary>
    Public Function CommissionStatementConfigurationList(ByVal CommissionStatementConfigurationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionStatementConfigurationList
        Return MyBase.Channel.CommissionStatementConfigurationList(CommissionStatementConfigurationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the configuration list.
    ''' </summary>
    Public Function CommissionStatementConfigurationListAsync(ByVal CommissionStatementConfigurationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionStatementConfigurationListAsync
        Return MyBase.Channel.CommissionStatementConfigurationListAsync(CommissionStatementConfigurationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Declared as returning Object, so the runtime type is whatever the reply deserialises to, and
    ''' callers must cast it themselves. The iConnectionIDs array is sent as it stands: an empty
    ''' array or Nothing is not rejected here.
    ''' </summary>
    Public Function ReconciliationMarkNotPaid(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.ReconciliationMarkNotPaid
        Return MyBase.Channel.ReconciliationMarkNotPaid(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Object) form of the mark-not-paid call. Callers still cast the awaited value.
    ''' </summary>
    Public Function ReconciliationMarkNotPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.ReconciliationMarkNotPaidAsync
        Return MyBase.Channel.ReconciliationMarkNotPaidAsync(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves a configuration DataSet. The returned DataSet comes from the reply and is a separate
    ''' object from dsChanges.
    ''' </summary>
    Public Function CommissionStatementConfigurationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionStatementConfigurationSave
        Return MyBase.Channel.CommissionStatementConfigurationSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the configuration save. It is not awaited here.
    ''' </summary>
    Public Function CommissionStatementConfigurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionStatementConfigurationSaveAsync
        Return MyBase.Channel.CommissionStatementConfigurationSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the Boolean from the reply. The statement DataSet, provider and date range are all
    ''' checked remotely, and no validation happens on this side.
    ''' </summary>
    Public Function CommissionStatementCheckFileValidity(ByVal ds As System.Data.DataSet, ByVal iServiceProvider As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CommissionStatementCheckFileValidity
        Return MyBase.Channel.CommissionStatementCheckFileValidity(ds, iServiceProvider, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Boolean) form of the validity check.
    ''' </summary>
    Public Function CommissionStatementCheckFileValidityAsync(ByVal ds As System.Data.DataSet, ByVal iServiceProvider As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CommissionStatementCheckFileValidityAsync
        Return MyBase.Channel.CommissionStatementCheckFileValidityAsync(ds, iServiceProvider, FromDate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ConfigName and ConfigID go out together. The service receives the configuration's own ID
    ''' alongside the name, and its DataSet reply carries the outcome.
    ''' </summary>
    Public Function CommissionStatementConfigurationNameValidation(ByVal ConfigName As String, ByVal ConfigID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionStatementConfigurationNameValidation
        Return MyBase.Channel.CommissionStatementConfigurationNameValidation(ConfigName, ConfigID, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the name validation.
    ''' </summary>
    Public Function CommissionStatementConfigurationNameValidationAsync(ByVal ConfigName As String, ByVal ConfigID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionStatementConfigurationNameValidationAsync
        Return MyBase.Channel.CommissionStatementConfigurationNameValidationAsync(ConfigName, ConfigID, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the reference string as given, including empty or Nothing values. The reply DataSet
    ''' carries the service's verdict.
    ''' </summary>
    Public Function CommissionStatementReferenceValidation(ByVal sReference As String, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommissionStatementReferenceValidation
        Return MyBase.Channel.CommissionStatementReferenceValidation(sReference, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the reference validation.
    ''' </summary>
    Public Function CommissionStatementReferenceValidationAsync(ByVal sReference As String, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommissionStatementReferenceValidationAsync
        Return MyBase.Channel.CommissionStatementReferenceValidationAsync(sReference, ServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two DataSets travel in one request, and the Boolean comes from the reply. Neither DataSet is
    ''' updated from the reply, because both are passed ByVal.
    ''' </summary>
    Public Function AutoCommissionReconciliationSave(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.AutoCommissionReconciliationSave
        Return MyBase.Channel.AutoCommissionReconciliationSave(dsConnectionComponentCommission, dsPayment, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Boolean) counterpart of the two-DataSet save.
    ''' </summary>
    Public Function AutoCommissionReconciliationSaveAsync(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AutoCommissionReconciliationSaveAsync
        Return MyBase.Channel.AutoCommissionReconciliationSaveAsync(dsConnectionComponentCommission, dsPayment, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-contract form of the call, using the generated request and response types.
    ''' EditorBrowsable Advanced hides it from IntelliSense, which steers callers to the flat
    ''' overload below. That overload still routes through this member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AutoCommissionReconciliationSave_LogicInDAL(ByVal request As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDALRequest) As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDALResponse Implements EmailReaderService.ws.wsMainSoap.AutoCommissionReconciliationSave_LogicInDAL
        Return MyBase.Channel.AutoCommissionReconciliationSave_LogicInDAL(request)
    End Function
    
    ''' <summary>
    ''' Flat overload of the message-contract call. Four DataSets and dCommissionDueForPeriod are
    ''' ByRef: each is copied into the request before the call and reassigned from the response
    ''' after it. After a successful call the caller's variables therefore hold the response's
    ''' objects, not the ones passed in. The miMapField IDs, phone number length and leading-zero
    ''' flag travel only outward.
    ''' </summary>
    Public Function AutoCommissionReconciliationSave_LogicInDAL(ByVal mdsConfiguration As System.Data.DataSet, ByVal mdsMain As System.Data.DataSet, ByVal mdsLookup As System.Data.DataSet, ByRef mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByRef mdsReconciliationSearch As System.Data.DataSet, ByRef mdsConnectionElementPaymentDetail As System.Data.DataSet, ByRef mdsConnectionCommissionPayment As System.Data.DataSet, ByRef dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean) As Boolean
        ' Every parameter has a matching request field. A parameter added to this signature must
        ' also be assigned here, or the service receives the field's default value.
        Dim inValue As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDALRequest = New EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDALRequest()
        inValue.mdsConfiguration = mdsConfiguration
        inValue.mdsMain = mdsMain
        inValue.mdsLookup = mdsLookup
        ' The ByRef DataSet's current value is sent, so a caller that needs nothing sent can pass
        ' Nothing and still receive the service's copy afterwards.
        inValue.mdsCommissionStatement = mdsCommissionStatement
        inValue.miMapFieldCommissionID = miMapFieldCommissionID
        inValue.miMapFieldIMEIID = miMapFieldIMEIID
        inValue.miMapFieldPhoneNumberID = miMapFieldPhoneNumberID
        inValue.miMapFieldCommissionTypeID = miMapFieldCommissionTypeID
        inValue.miMapFieldAgreementNumberID = miMapFieldAgreementNumberID
        inValue.miMapFieldDateID = miMapFieldDateID
        inValue.miMapFieldTariffID = miMapFieldTariffID
        inValue.miMapFieldPaymentReasonID = miMapFieldPaymentReasonID
        inValue.miMapFieldCommentID = miMapFieldCommentID
        inValue.miMapFieldUserNameID = miMapFieldUserNameID
        inValue.sSelectedNetworks = sSelectedNetworks
        inValue.strDealerCode = strDealerCode
        ' mdsReconciliationSearch and the two payment DataSets are also sent on the way in, not
        ' just received. Whatever the caller holds at call time is part of the request.
        inValue.mdsReconciliationSearch = mdsReconciliationSearch
        inValue.mdsConnectionElementPaymentDetail = mdsConnectionElementPaymentDetail
        inValue.mdsConnectionCommissionPayment = mdsConnectionCommissionPayment
        ' The decimal is sent and then overwritten. For example, a caller passing 0D, with a reply
        ' carrying 412.75, ends up holding 412.75 once the copy-back below runs.
        inValue.dCommissionDueForPeriod = dCommissionDueForPeriod
        inValue.bIsClawback = bIsClawback
        inValue.miPhoneNoLength = miPhoneNoLength
        inValue.bIsPhoneNoStartwithZero = bIsPhoneNoStartwithZero
        ' Casting Me to the interface makes the call dispatch to the Implements member above, and
        ' from there to the channel. If that call throws, none of the copy-back lines run, and
        ' every ByRef argument keeps its value from before the call.
        Dim retVal As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDALResponse = CType(Me, EmailReaderService.ws.wsMainSoap).AutoCommissionReconciliationSave_LogicInDAL(inValue)
        ' Copies the output fields back one by one. Each comes from its own response field, so
        ' their order does not affect the result.
        mdsCommissionStatement = retVal.mdsCommissionStatement
        mdsReconciliationSearch = retVal.mdsReconciliationSearch
        mdsConnectionElementPaymentDetail = retVal.mdsConnectionElementPaymentDetail
        mdsConnectionCommissionPayment = retVal.mdsConnectionCommissionPayment
        dCommissionDueForPeriod = retVal.dCommissionDueForPeriod
        ' The Boolean result is read from a field separate from the ByRef outputs. A False return
        ' still leaves those outputs replaced with the reply's values.
        Return retVal.AutoCommissionReconciliationSave_LogicInDALResult
    End Function
    
    ''' <summary>
    ''' Async exists only in message form, with no flat overload. Async callers build the request
    ''' themselves and read the five output fields and the Boolean result from the awaited response.
    ''' </summary>
    Public Function AutoCommissionReconciliationSave_LogicInDALAsync(ByVal request As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDALRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDALResponse) Implements EmailReaderService.ws.wsMainSoap.AutoCommissionReconciliationSave_LogicInDALAsync
        Return MyBase.Channel.AutoCommissionReconciliationSave_LogicInDALAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-contract form of the byte-array variant, hidden from IntelliSense in the same way.
    ''' The flat overload below calls through here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AutoCommissionReconciliationSave_LogicInDAL_Commpressed(ByVal request As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDAL_CommpressedRequest) As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDAL_CommpressedResponse Implements EmailReaderService.ws.wsMainSoap.AutoCommissionReconciliationSave_LogicInDAL_Commpressed
        Return MyBase.Channel.AutoCommissionReconciliationSave_LogicInDAL_Commpressed(request)
    End Function
    
    ''' <summary>
    ''' Differs from the LogicInDAL overload in several ways: arrData takes the place of mdsMain,
    ''' the three search and payment DataSets are gone, and bImportSuccess is added as ByRef. The
    ''' method returns Byte() instead of Boolean. The bytes in arrData and in the result are passed
    ''' through without being read or interpreted on the client.
    ''' </summary>
    Public Function AutoCommissionReconciliationSave_LogicInDAL_Commpressed(ByVal mdsConfiguration As System.Data.DataSet, ByVal arrData() As Byte, ByVal mdsLookup As System.Data.DataSet, ByRef mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByRef dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByRef bImportSuccess As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDAL_CommpressedRequest = New EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDAL_CommpressedRequest()
        inValue.mdsConfiguration = mdsConfiguration
        ' arrData is assigned as given. Its content and length are not checked before it is sent.
        inValue.arrData = arrData
        inValue.mdsLookup = mdsLookup
        inValue.mdsCommissionStatement = mdsCommissionStatement
        inValue.miMapFieldCommissionID = miMapFieldCommissionID
        inValue.miMapFieldIMEIID = miMapFieldIMEIID
        inValue.miMapFieldPhoneNumberID = miMapFieldPhoneNumberID
        inValue.miMapFieldCommissionTypeID = miMapFieldCommissionTypeID
        inValue.miMapFieldAgreementNumberID = miMapFieldAgreementNumberID
        inValue.miMapFieldDateID = miMapFieldDateID
        inValue.miMapFieldTariffID = miMapFieldTariffID
        inValue.miMapFieldPaymentReasonID = miMapFieldPaymentReasonID
        inValue.miMapFieldCommentID = miMapFieldCommentID
        inValue.miMapFieldUserNameID = miMapFieldUserNameID
        inValue.sSelectedNetworks = sSelectedNetworks
        inValue.strDealerCode = strDealerCode
        ' The decimal is sent and then replaced from the response, just as in the overload above.
        inValue.dCommissionDueForPeriod = dCommissionDueForPeriod
        inValue.bIsClawback = bIsClawback
        ' bImportSuccess goes out with its current value but is overwritten from the reply. Its
        ' value before the call says nothing about this import, so read it only after the call
        ' returns.
        inValue.bImportSuccess = bImportSuccess
        inValue.miPhoneNoLength = miPhoneNoLength
        inValue.bIsPhoneNoStartwithZero = bIsPhoneNoStartwithZero
        ' Dispatches through the interface to the Implements member and then the channel. If this
        ' throws, mdsCommissionStatement, dCommissionDueForPeriod and bImportSuccess all stay at
        ' their incoming values.
        Dim retVal As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDAL_CommpressedResponse = CType(Me, EmailReaderService.ws.wsMainSoap).AutoCommissionReconciliationSave_LogicInDAL_Commpressed(inValue)
        mdsCommissionStatement = retVal.mdsCommissionStatement
        dCommissionDueForPeriod = retVal.dCommissionDueForPeriod
        bImportSuccess = retVal.bImportSuccess
        ' Returns the byte array from the response's result field as received. The three ByRef
        ' outputs were already assigned before this return.
        Return retVal.AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult
    End Function
    
    ''' <summary>
    ''' Async is available only in message form here. The caller reads the byte result and the three
    ''' output fields from the awaited response object.
    ''' </summary>
    Public Function AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(ByVal request As EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDAL_CommpressedRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.AutoCommissionReconciliationSave_LogicInDAL_CommpressedResponse) Implements EmailReaderService.ws.wsMainSoap.AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync
        Return MyBase.Channel.AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(request)
    End Function
    
    ''' <summary>
    ''' Sends the return-item DataSet with a site ID. The validated DataSet that comes back is a new
    ''' object from the reply, and the ds argument is not updated.
    ''' </summary>
    Public Function ReturnItemValidate(ByVal ds As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReturnItemValidate
        Return MyBase.Channel.ReturnItemValidate(ds, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the return item validation.
    ''' </summary>
    Public Function ReturnItemValidateAsync(ByVal ds As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReturnItemValidateAsync
        Return MyBase.Channel.ReturnItemValidateAsync(ds, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The status ID parameter is Short, not Integer, to match the contract's signature. A caller
    ''' holding an Integer may need an explicit conversion, and values outside the Short range
    ''' cannot be passed.
    ''' </summary>
    Public Function HeadOfficeReturnStatusList(ByVal HeadOfficeReturnStatusID As Short, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnStatusList
        Return MyBase.Channel.HeadOfficeReturnStatusList(HeadOfficeReturnStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart, also typed Short.
    ''' </summary>
    Public Function HeadOfficeReturnStatusListAsync(ByVal HeadOfficeReturnStatusID As Short, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnStatusListAsync
        Return MyBase.Channel.HeadOfficeReturnStatusListAsync(HeadOfficeReturnStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the status list above, the reason ID here is Integer. The two lookups are not
    ''' interchangeable in how callers supply the ID.
    ''' </summary>
    Public Function HeadOfficeReturnReasonList(ByVal HeadOfficeReturnReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnReasonList
        Return MyBase.Channel.HeadOfficeReturnReasonList(HeadOfficeReturnReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the reason list.
    ''' </summary>
    Public Function HeadOfficeReturnReasonListAsync(ByVal HeadOfficeReturnReasonID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnReasonListAsync
        Return MyBase.Channel.HeadOfficeReturnReasonListAsync(HeadOfficeReturnReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes seven arguments, five of them adjacent Integers: HeadOfficeReturnID, ReturnSiteID,
    ''' SupplierID, HeadOfficeReturnStatusID and iTrackableItemID. Swapping any two of them compiles
    ''' without complaint, so keep the order exactly.
    ''' </summary>
    Public Function HeadOfficeReturnSearch(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnSearch
        Return MyBase.Channel.HeadOfficeReturnSearch(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, iTrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the search, with the same argument order.
    ''' </summary>
    Public Function HeadOfficeReturnSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnSearchAsync
        Return MyBase.Channel.HeadOfficeReturnSearchAsync(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, iTrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' In the advanced search strDealerCode is the sixth parameter, followed by Product and the
    ''' date range. That differs from the plain search, where the dealer code comes last, so do not
    ''' copy argument lists between the two.
    ''' </summary>
    Public Function HeadOfficeReturnAdvancedSearch(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnAdvancedSearch
        Return MyBase.Channel.HeadOfficeReturnAdvancedSearch(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, strDealerCode, Product, Fromdate, ToDate)
    End Function
    
    ''' <summary>
    ''' Task form of the advanced search. The date range is sent unchecked.
    ''' </summary>
    Public Function HeadOfficeReturnAdvancedSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnAdvancedSearchAsync
        Return MyBase.Channel.HeadOfficeReturnAdvancedSearchAsync(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, strDealerCode, Product, Fromdate, ToDate)
    End Function
    
    ''' <summary>
    ''' A status-changing call that still returns a DataSet. Whatever the reply carries is handed
    ''' back, and the client tracks no state change of its own.
    ''' </summary>
    Public Function UpdateReceivingStatus(ByVal HeadOfficeReturnID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UpdateReceivingStatus
        Return MyBase.Channel.UpdateReceivingStatus(HeadOfficeReturnID, UpdatedEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the receiving status update.
    ''' </summary>
    Public Function UpdateReceivingStatusAsync(ByVal HeadOfficeReturnID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UpdateReceivingStatusAsync
        Return MyBase.Channel.UpdateReceivingStatusAsync(HeadOfficeReturnID, UpdatedEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Selects by one ID and returns the reply's DataSet unchanged.
    ''' </summary>
    Public Function HeadOfficeReturnSelect(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnSelect
        Return MyBase.Channel.HeadOfficeReturnSelect(HeadOfficeReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the select.
    ''' </summary>
    Public Function HeadOfficeReturnSelectAsync(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnSelectAsync
        Return MyBase.Channel.HeadOfficeReturnSelectAsync(HeadOfficeReturnID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends dsChanges whole and returns a separate DataSet built from the reply. Callers should
    ''' use the returned set.
    ''' </summary>
    Public Function HeadOfficeReturnUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnUpdate
        Return MyBase.Channel.HeadOfficeReturnUpdate(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the update. dsChanges is not refreshed when the Task completes.
    ''' </summary>
    Public Function HeadOfficeReturnUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnUpdateAsync
        Return MyBase.Channel.HeadOfficeReturnUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes eleven arguments. ProductName, ProductCode, BarCode and TrackableNumber are all
    ''' String, and several Integers sit next to each other, so a silent swap is easy when editing
    ''' call sites. bReturnedProductsOnly is passed straight through as a filter flag.
    ''' </summary>
    Public Function HeadOfficeReturnDetailProductSearch(ByVal HeadOfficeReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnDetailProductSearch
        Return MyBase.Channel.HeadOfficeReturnDetailProductSearch(HeadOfficeReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the product search, with the same argument order.
    ''' </summary>
    Public Function HeadOfficeReturnDetailProductSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HeadOfficeReturnDetailProductSearchAsync
        Return MyBase.Channel.HeadOfficeReturnDetailProductSearchAsync(HeadOfficeReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' As with the head office status list, this ID is Short to match the contract.
    ''' </summary>
    Public Function StockReturnGRNStatusList(ByVal StockReturnGRNStatusID As Short, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNStatusList
        Return MyBase.Channel.StockReturnGRNStatusList(StockReturnGRNStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart, typed Short.
    ''' </summary>
    Public Function StockReturnGRNStatusListAsync(ByVal StockReturnGRNStatusID As Short, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNStatusListAsync
        Return MyBase.Channel.StockReturnGRNStatusListAsync(StockReturnGRNStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The reason ID is Integer here, while the status lookup above takes Short.
    ''' </summary>
    Public Function StockReturnGRNReasonList(ByVal StockReturnGRNReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNReasonList
        Return MyBase.Channel.StockReturnGRNReasonList(StockReturnGRNReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the GRN reason list.
    ''' </summary>
    Public Function StockReturnGRNReasonListAsync(ByVal StockReturnGRNReasonID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNReasonListAsync
        Return MyBase.Channel.StockReturnGRNReasonListAsync(StockReturnGRNReasonID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds ReturnRegionID and ReceivingSiteID compared with the head office search. Six adjacent
    ''' Integers precede strDealerCode, and each is sent exactly as given.
    ''' </summary>
    Public Function StockReturnOutstandingSearch(ByVal StockReturnID As Integer, ByVal Reference As String, ByVal ReturnRegionID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal StockReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnOutstandingSearch
        Return MyBase.Channel.StockReturnOutstandingSearch(StockReturnID, Reference, ReturnRegionID, ReturnSiteID, ReceivingSiteID, StockReturnStatusID, iTrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the outstanding search.
    ''' </summary>
    Public Function StockReturnOutstandingSearchAsync(ByVal StockReturnID As Integer, ByVal Reference As String, ByVal ReturnRegionID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal StockReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnOutstandingSearchAsync
        Return MyBase.Channel.StockReturnOutstandingSearchAsync(StockReturnID, Reference, ReturnRegionID, ReturnSiteID, ReceivingSiteID, StockReturnStatusID, iTrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The GRN search takes both ReturnSiteID and ReceivingSiteID. Keep them in this order, because
    ''' both are Integer.
    ''' </summary>
    Public Function StockReturnGRNSearch(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNSearch
        Return MyBase.Channel.StockReturnGRNSearch(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, iTrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the GRN search.
    ''' </summary>
    Public Function StockReturnGRNSearchAsync(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNSearchAsync
        Return MyBase.Channel.StockReturnGRNSearchAsync(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, iTrackableItemID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' As in the head office advanced search, strDealerCode sits before Product and the dates
    ''' rather than last.
    ''' </summary>
    Public Function StockReturnGRNAdvancedSearch(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNAdvancedSearch
        Return MyBase.Channel.StockReturnGRNAdvancedSearch(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, strDealerCode, Product, Fromdate, ToDate)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the GRN advanced search.
    ''' </summary>
    Public Function StockReturnGRNAdvancedSearchAsync(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNAdvancedSearchAsync
        Return MyBase.Channel.StockReturnGRNAdvancedSearchAsync(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, strDealerCode, Product, Fromdate, ToDate)
    End Function
    
    ''' <summary>
    ''' Selects one GRN by ID and returns the reply DataSet.
    ''' </summary>
    Public Function StockReturnGRNSelect(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNSelect
        Return MyBase.Channel.StockReturnGRNSelect(GRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the GRN select.
    ''' </summary>
    Public Function StockReturnGRNSelectAsync(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNSelectAsync
        Return MyBase.Channel.StockReturnGRNSelectAsync(GRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends dsChanges and returns the DataSet from the reply, not the argument.
    ''' </summary>
    Public Function StockReturnGRNUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNUpdate
        Return MyBase.Channel.StockReturnGRNUpdate(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the GRN update.
    ''' </summary>
    Public Function StockReturnGRNUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNUpdateAsync
        Return MyBase.Channel.StockReturnGRNUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Twelve arguments, adding StockReturnID after GRNID compared with the head office product
    ''' search. Argument lists cannot be copied between the two searches.
    ''' </summary>
    Public Function StockReturnGRNDetailProductSearch(ByVal GRNID As Integer, ByVal StockReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNDetailProductSearch
        Return MyBase.Channel.StockReturnGRNDetailProductSearch(GRNID, StockReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the GRN product search.
    ''' </summary>
    Public Function StockReturnGRNDetailProductSearchAsync(ByVal GRNID As Integer, ByVal StockReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockReturnGRNDetailProductSearchAsync
        Return MyBase.Channel.StockReturnGRNDetailProductSearchAsync(GRNID, StockReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strMacAddress is forwarded as the caller supplies it, with no formatting or checking on the
    ''' client.
    ''' </summary>
    Public Function LoginLookupList(ByVal strMacAddress As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LoginLookupList
        Return MyBase.Channel.LoginLookupList(strMacAddress, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the login lookup.
    ''' </summary>
    Public Function LoginLookupListAsync(ByVal strMacAddress As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LoginLookupListAsync
        Return MyBase.Channel.LoginLookupListAsync(strMacAddress, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns sale set-up data as a DataSet. The byte-array variant below takes the same five
    ''' inputs in the same order.
    ''' </summary>
    Public Function SaleInitialDataList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleInitialDataList
        Return MyBase.Channel.SaleInitialDataList(CountryID, SiteID, ProductID, ActiveOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the initial data list.
    ''' </summary>
    Public Function SaleInitialDataListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleInitialDataListAsync
        Return MyBase.Channel.SaleInitialDataListAsync(CountryID, SiteID, ProductID, ActiveOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden message-contract form, which the flat overload below routes through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleProductDataByteList(ByVal request As EmailReaderService.ws.SaleProductDataByteListRequest) As EmailReaderService.ws.SaleProductDataByteListResponse Implements EmailReaderService.ws.wsMainSoap.SaleProductDataByteList
        Return MyBase.Channel.SaleProductDataByteList(request)
    End Function
    
    ''' <summary>
    ''' The parameter order here is ProductID, CountryID, SiteID, while SaleInitialDataByteList
    ''' takes CountryID, SiteID, ProductID. All three are Integer, so a mismatched order compiles.
    ''' The dealer code field is DealerCode here, not strDealerCode.
    ''' </summary>
    Public Function SaleProductDataByteList(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleProductDataByteListRequest = New EmailReaderService.ws.SaleProductDataByteListRequest()
        inValue.ProductID = ProductID
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.DealerCode = DealerCode
        ' Dispatches through the interface member, so the call reaches the channel via the
        ' Implements method above.
        Dim retVal As EmailReaderService.ws.SaleProductDataByteListResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleProductDataByteList(inValue)
        ' Only the result field is read, because this operation has no ByRef outputs to copy back.
        Return retVal.SaleProductDataByteListResult
    End Function
    
    ''' <summary>
    ''' Hidden async message form. The flat async overload below calls it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleProductDataByteListAsync(ByVal request As EmailReaderService.ws.SaleProductDataByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleProductDataByteListResponse) Implements EmailReaderService.ws.wsMainSoap.SaleProductDataByteListAsync
        Return MyBase.Channel.SaleProductDataByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response type, not of Byte(). After awaiting, the caller must read
    ''' SaleProductDataByteListResult itself.
    ''' </summary>
    Public Function SaleProductDataByteListAsync(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleProductDataByteListResponse)
        Dim inValue As EmailReaderService.ws.SaleProductDataByteListRequest = New EmailReaderService.ws.SaleProductDataByteListRequest()
        inValue.ProductID = ProductID
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.DealerCode = DealerCode
        ' The request Task is returned without awaiting, so errors from the remote call surface on
        ' that Task.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleProductDataByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden message-contract form of the initial data byte list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleInitialDataByteList(ByVal request As EmailReaderService.ws.SaleInitialDataByteListRequest) As EmailReaderService.ws.SaleInitialDataByteListResponse Implements EmailReaderService.ws.wsMainSoap.SaleInitialDataByteList
        Return MyBase.Channel.SaleInitialDataByteList(request)
    End Function
    
    ''' <summary>
    ''' Same inputs and order as SaleInitialDataList, but the reply is a byte array rather than a
    ''' DataSet. The bytes come back uninterpreted.
    ''' </summary>
    Public Function SaleInitialDataByteList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleInitialDataByteListRequest = New EmailReaderService.ws.SaleInitialDataByteListRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.ActiveOnly = ActiveOnly
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the Implements member and the channel.
        Dim retVal As EmailReaderService.ws.SaleInitialDataByteListResponse = CType(Me, EmailReaderService.ws.wsMainSoap).SaleInitialDataByteList(inValue)
        ' Returns the response's result field as received.
        Return retVal.SaleInitialDataByteListResult
    End Function
    
    ''' <summary>
    ''' Hidden async message form, which the overload below calls.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleInitialDataByteListAsync(ByVal request As EmailReaderService.ws.SaleInitialDataByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleInitialDataByteListResponse) Implements EmailReaderService.ws.wsMainSoap.SaleInitialDataByteListAsync
        Return MyBase.Channel.SaleInitialDataByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Like the product byte list, this async overload returns the response type. Callers read
    ''' SaleInitialDataByteListResult from the awaited value.
    ''' </summary>
    Public Function SaleInitialDataByteListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleInitialDataByteListResponse)
        Dim inValue As EmailReaderService.ws.SaleInitialDataByteListRequest = New EmailReaderService.ws.SaleInitialDataByteListRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.ProductID = ProductID
        inValue.ActiveOnly = ActiveOnly
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).SaleInitialDataByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' bShowRetailReturn goes to the service as a flag alongside the sale order ID. What the
    ''' returned DataSet contains is decided remotely. No Task counterpart of this call is declared
    ''' in this class.
    ''' </summary>
    Public Function SaleOrderDataListForRetailReturn(ByVal SaleOrderID As Integer, ByVal bShowRetailReturn As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataListForRetailReturn
        Return MyBase.Channel.SaleOrderDataListForRetailReturn(SaleOrderID, bShowRetailReturn, strDealerCode)
    End Function
    
End Class
