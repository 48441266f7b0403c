
' Exposes the remote service's operations as ordinary methods on a WCF client. Every call goes
' through the channel that ClientBase owns, so all methods on one instance share that channel and
' its opened, faulted or closed state. Most methods hand their arguments unchanged to the
' same-named channel operation, and each has a Task-returning twin that does the same without
' blocking. Three convenience methods instead pack loose arguments into a request message object
' and route it through the contract interface to the member that takes the request. A channel
' faulted by a failed call cannot carry more calls, so a caller recovering from an error needs a
' new client instance.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Convenience form that builds a ProductDepartmentList request from three loose arguments and
    ''' sends it through the contract interface's request-taking DepartmentListAsync. The task
    ''' yields the whole ProductDepartmentList1 response message, not an unwrapped result, so the
    ''' caller reads the result from that message after awaiting. Calling through CType(Me,
    ''' wsMainSoap) binds to the interface member that takes the request object, so this
    ''' three-argument method never calls itself.
    ''' </summary>
    Public Function DepartmentListAsync(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductDepartmentList1)
        ' All three arguments must be copied onto this object, because it is the only thing passed
        ' on; any argument not assigned here would never reach the service.
        Dim inValue As EmailReaderService.ws.ProductDepartmentList = New EmailReaderService.ws.ProductDepartmentList()
        inValue.DepartmentID = DepartmentID
        inValue.ProductTypeID = ProductTypeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DepartmentListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the operation, marked EditorBrowsable Advanced so editors may hide it
    ''' from completion lists in favour of the loose-argument overload below. It hands the request
    ''' straight to the channel and returns the whole ProductCategoryListByProductType1 response
    ''' message, leaving any unwrapping to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function ProductCategoryListByProductType(ByVal request As EmailReaderService.ws.ProductCategoryListByProductType) As EmailReaderService.ws.ProductCategoryListByProductType1 Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListByProductType
        Return MyBase.Channel.ProductCategoryListByProductType(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that copies the four arguments into a ProductCategoryListByProductType
    ''' request, sends it through the interface member above, and unwraps the reply. For example, a
    ''' call with (5, 2, 7, code) produces a request whose ProductCategoryID is 5, ProductTypeID 2
    ''' and NetworkID 7, and the caller gets back only the DataSet carried in the reply.
    ''' </summary>
    Public Overloads Function ProductCategoryListByProductType(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductCategoryListByProductType = New EmailReaderService.ws.ProductCategoryListByProductType()
        inValue.ProductCategoryID = ProductCategoryID
        inValue.ProductTypeID = ProductTypeID
        inValue.NetworkID = NetworkID
        inValue.strDealerCode = strDealerCode
        ' Going through the interface rather than MyBase.Channel directly keeps this overload on
        ' the same path as callers who pass a request object themselves, so a change to the
        ' request-object member affects both.
        Dim retVal As EmailReaderService.ws.ProductCategoryListByProductType1 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductCategoryListByProductType(inValue)
        ' The response message is dropped once its result field is read, so callers of this
        ' overload see only the DataSet.
        Return retVal.ProductCategoryListByProductTypeResult
    End Function
    
    ''' <summary>
    ''' Task-returning twin of the request-object form, also hidden as Advanced. Its task completes
    ''' with the full response message once the channel's reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function ProductCategoryListByProductTypeAsync(ByVal request As EmailReaderService.ws.ProductCategoryListByProductType) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductCategoryListByProductType1) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListByProductTypeAsync
        Return MyBase.Channel.ProductCategoryListByProductTypeAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous convenience overload, this one does not unwrap the reply. Its task
    ''' yields the ProductCategoryListByProductType1 message, and the caller must read
    ''' ProductCategoryListByProductTypeResult from it after awaiting. The four arguments are copied
    ''' into a new request exactly as in the synchronous form.
    ''' </summary>
    Public Overloads Function ProductCategoryListByProductTypeAsync(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductCategoryListByProductType1)
        Dim inValue As EmailReaderService.ws.ProductCategoryListByProductType = New EmailReaderService.ws.ProductCategoryListByProductType()
        inValue.ProductCategoryID = ProductCategoryID
        inValue.ProductTypeID = ProductTypeID
        inValue.NetworkID = NetworkID
        inValue.strDealerCode = strDealerCode
        ' The interface cast picks the request-object async member above, which returns the
        ' channel's task as it stands.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductCategoryListByProductTypeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' From here on, each operation takes its arguments directly and forwards them in the same
    ''' order to the same-named channel operation, returning whatever the channel returns. No
    ''' request object is built and nothing is checked or changed on the way. Here EmployeeID and
    ''' dealerCode are passed as given and a DataSet comes back.
    ''' </summary>
    Public Function ExportDataCommandList(ByVal EmployeeID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExportDataCommandList
        Return MyBase.Channel.ExportDataCommandList(EmployeeID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ExportDataCommandList. It returns the channel's task without awaiting
    ''' it, so the DataSet is available to the caller once that task completes.
    ''' </summary>
    Public Function ExportDataCommandListAsync(ByVal EmployeeID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExportDataCommandListAsync
        Return MyBase.Channel.ExportDataCommandListAsync(EmployeeID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, and returns the DataSet the service sends for it as it stands.
    ''' </summary>
    Public Function ExportDataParamList(ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExportDataParamList
        Return MyBase.Channel.ExportDataParamList(dealerCode)
    End Function
    
    ''' <summary>
    ''' Same single dealer-code argument as the synchronous form, wrapped in a task.
    ''' </summary>
    Public Function ExportDataParamListAsync(ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExportDataParamListAsync
        Return MyBase.Channel.ExportDataParamListAsync(dealerCode)
    End Function
    
    ''' <summary>
    ''' commandID and dealerCode are passed in the order the channel operation declares them.
    ''' Neither is checked here; a zero or unknown command ID goes to the service unchanged.
    ''' </summary>
    Public Function ExportDataParamSelect(ByVal commandID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExportDataParamSelect
        Return MyBase.Channel.ExportDataParamSelect(commandID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of ExportDataParamSelect, with the same argument order.
    ''' </summary>
    Public Function ExportDataParamSelectAsync(ByVal commandID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExportDataParamSelectAsync
        Return MyBase.Channel.ExportDataParamSelectAsync(commandID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Another dealer-code-only list; the returned DataSet comes straight from the channel.
    ''' </summary>
    Public Function ExportDataParamTypeList(ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExportDataParamTypeList
        Return MyBase.Channel.ExportDataParamTypeList(dealerCode)
    End Function
    
    Public Function ExportDataParamTypeListAsync(ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExportDataParamTypeListAsync
        Return MyBase.Channel.ExportDataParamTypeListAsync(dealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet to the service and returns the Integer it replies with. What that number
    ''' signifies is decided by the service, not by this method.
    ''' </summary>
    Public Function ExportDataCommandSave(ByVal dsExportData As System.Data.DataSet, ByVal dealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ExportDataCommandSave
        Return MyBase.Channel.ExportDataCommandSave(dsExportData, dealerCode)
    End Function
    
    ''' <summary>
    ''' The task completes with the service's Integer reply to the save.
    ''' </summary>
    Public Function ExportDataCommandSaveAsync(ByVal dsExportData As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ExportDataCommandSaveAsync
        Return MyBase.Channel.ExportDataCommandSaveAsync(dsExportData, dealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as ExportDataCommandSave: a DataSet and a dealer code go in, and an Integer comes
    ''' out.
    ''' </summary>
    Public Function ExportDataAuditDetailSave(ByVal dsExportDetails As System.Data.DataSet, ByVal dealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ExportDataAuditDetailSave
        Return MyBase.Channel.ExportDataAuditDetailSave(dsExportDetails, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of ExportDataAuditDetailSave.
    ''' </summary>
    Public Function ExportDataAuditDetailSaveAsync(ByVal dsExportDetails As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ExportDataAuditDetailSaveAsync
        Return MyBase.Channel.ExportDataAuditDetailSaveAsync(dsExportDetails, dealerCode)
    End Function
    
    ''' <summary>
    ''' Passes a DataSet up and receives a DataSet back. The service's answer is the return value,
    ''' so read that rather than looking for changes in dsData.
    ''' </summary>
    Public Function GetExportedData(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetExportedData
        Return MyBase.Channel.GetExportedData(dsData, dealerCode)
    End Function
    
    ''' <summary>
    ''' The task yields the DataSet returned by the service for dsData.
    ''' </summary>
    Public Function GetExportedDataAsync(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetExportedDataAsync
        Return MyBase.Channel.GetExportedDataAsync(dsData, dealerCode)
    End Function
    
    ''' <summary>
    ''' Same parameters and return type as GetExportedData, but a separate service operation. This
    ''' method does no compression or decompression itself; it only forwards the arguments and the
    ''' reply.
    ''' </summary>
    Public Function GetExportedDataCompressed(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetExportedDataCompressed
        Return MyBase.Channel.GetExportedDataCompressed(dsData, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of GetExportedDataCompressed. As with the synchronous form, the payload
    ''' passes through untouched.
    ''' </summary>
    Public Function GetExportedDataCompressedAsync(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetExportedDataCompressedAsync
        Return MyBase.Channel.GetExportedDataCompressedAsync(dsData, dealerCode)
    End Function
    
    ''' <summary>
    ''' dataTypeID is forwarded unchanged alongside the dealer code. No range is enforced here, so
    ''' any Integer reaches the service.
    ''' </summary>
    Public Function ExportDataLookupsList(ByVal dataTypeID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExportDataLookupsList
        Return MyBase.Channel.ExportDataLookupsList(dataTypeID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of the lookups list, with the same argument order.
    ''' </summary>
    Public Function ExportDataLookupsListAsync(ByVal dataTypeID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExportDataLookupsListAsync
        Return MyBase.Channel.ExportDataLookupsListAsync(dataTypeID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Log-saving operation: the log data travels as a DataSet, and the Integer reply is returned
    ''' as it stands.
    ''' </summary>
    Public Function NetworkIntegrationLogSave(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationLogSave
        Return MyBase.Channel.NetworkIntegrationLogSave(data, dealerCode)
    End Function
    
    ''' <summary>
    ''' The task completes with the service's Integer reply once the log save finishes remotely.
    ''' </summary>
    Public Function NetworkIntegrationLogSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.NetworkIntegrationLogSaveAsync
        Return MyBase.Channel.NetworkIntegrationLogSaveAsync(data, dealerCode)
    End Function
    
    ''' <summary>
    ''' Same DataSet-in, Integer-out shape as NetworkIntegrationLogSave, but aimed at a different
    ''' service operation.
    ''' </summary>
    Public Function EPaymentIntegrationLogSave(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.EPaymentIntegrationLogSave
        Return MyBase.Channel.EPaymentIntegrationLogSave(data, dealerCode)
    End Function
    
    Public Function EPaymentIntegrationLogSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.EPaymentIntegrationLogSaveAsync
        Return MyBase.Channel.EPaymentIntegrationLogSaveAsync(data, dealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the log save above it, this save returns a DataSet rather than an Integer, so callers
    ''' receive rows back from the operation.
    ''' </summary>
    Public Function EPaymentIntegrationSave(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EPaymentIntegrationSave
        Return MyBase.Channel.EPaymentIntegrationSave(data, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of EPaymentIntegrationSave; its task yields the DataSet the service
    ''' sends back.
    ''' </summary>
    Public Function EPaymentIntegrationSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EPaymentIntegrationSaveAsync
        Return MyBase.Channel.EPaymentIntegrationSaveAsync(data, dealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up by SaleOrderID together with the dealer code. Nothing here checks that the ID is
    ''' positive or exists; the service decides what an unknown ID returns.
    ''' </summary>
    Public Function EPaymentIntegrationGet(ByVal SaleOrderID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EPaymentIntegrationGet
        Return MyBase.Channel.EPaymentIntegrationGet(SaleOrderID, dealerCode)
    End Function
    
    Public Function EPaymentIntegrationGetAsync(ByVal SaleOrderID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EPaymentIntegrationGetAsync
        Return MyBase.Channel.EPaymentIntegrationGetAsync(SaleOrderID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Same SaleOrderID and dealer-code pair as EPaymentIntegrationGet, forwarded to a different
    ''' operation that also returns a DataSet.
    ''' </summary>
    Public Function DespatchDetailBySaleOrderID(ByVal SaleOrderID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchDetailBySaleOrderID
        Return MyBase.Channel.DespatchDetailBySaleOrderID(SaleOrderID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of DespatchDetailBySaleOrderID.
    ''' </summary>
    Public Function DespatchDetailBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchDetailBySaleOrderIDAsync
        Return MyBase.Channel.DespatchDetailBySaleOrderIDAsync(SaleOrderID, dealerCode)
    End Function
    
    ''' <summary>
    ''' The password change is carried inside a DataSet, and the client forwards that DataSet as
    ''' given. The Integer reply is the service's result.
    ''' </summary>
    Public Function ChangePassword(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ChangePassword
        Return MyBase.Channel.ChangePassword(data, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ChangePassword; its task completes with the service's Integer reply.
    ''' </summary>
    Public Function ChangePasswordAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ChangePasswordAsync
        Return MyBase.Channel.ChangePasswordAsync(data, dealerCode)
    End Function
    
    ''' <summary>
    ''' The network ID and dealer code go to the service, and the DataSet it returns is handed back
    ''' unchanged.
    ''' </summary>
    Public Function GetNetworkIntegratePassword(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetNetworkIntegratePassword
        Return MyBase.Channel.GetNetworkIntegratePassword(NetworkID, strDealerCode)
    End Function
    
    Public Function GetNetworkIntegratePasswordAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetNetworkIntegratePasswordAsync
        Return MyBase.Channel.GetNetworkIntegratePasswordAsync(NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes two DataSets, dsChanges then dsJob, before the dealer code. Both have the same type,
    ''' so passing them swapped would compile and send each to the wrong parameter.
    ''' </summary>
    Public Function NetworkChangePasswordRequestSave(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NetworkChangePasswordRequestSave
        Return MyBase.Channel.NetworkChangePasswordRequestSave(dsChanges, dsJob, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin with the same three-argument order.
    ''' </summary>
    Public Function NetworkChangePasswordRequestSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NetworkChangePasswordRequestSaveAsync
        Return MyBase.Channel.NetworkChangePasswordRequestSaveAsync(dsChanges, dsJob, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The request ID and dealer code are forwarded unchanged. Whether a particular ID value lists
    ''' one request or more is up to the service.
    ''' </summary>
    Public Function NetworkChangePasswordRequestList(ByVal NetworkChangePasswordRequestID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NetworkChangePasswordRequestList
        Return MyBase.Channel.NetworkChangePasswordRequestList(NetworkChangePasswordRequestID, strDealerCode)
    End Function
    
    Public Function NetworkChangePasswordRequestListAsync(ByVal NetworkChangePasswordRequestID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NetworkChangePasswordRequestListAsync
        Return MyBase.Channel.NetworkChangePasswordRequestListAsync(NetworkChangePasswordRequestID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three arguments go in the order customer ID, network ID, dealer code. Both IDs are Integer,
    ''' so a call with the two swapped still compiles.
    ''' </summary>
    Public Function ConnectionForEligibilityCheck(ByVal intCustomerID As Integer, ByVal intNetworkID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionForEligibilityCheck
        Return MyBase.Channel.ConnectionForEligibilityCheck(intCustomerID, intNetworkID, dealerCode)
    End Function
    
    Public Function ConnectionForEligibilityCheckAsync(ByVal intCustomerID As Integer, ByVal intNetworkID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionForEligibilityCheckAsync
        Return MyBase.Channel.ConnectionForEligibilityCheckAsync(intCustomerID, intNetworkID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Object, so callers must convert the reply to whatever type they expect. The Boolean
    ''' flag is forwarded as given, between the DataSet and the dealer code.
    ''' </summary>
    Public Function ConnectionForEligibilityCheckSave(ByVal data As System.Data.DataSet, ByVal bUpdatetblConnectionOnly As Boolean, ByVal dealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.ConnectionForEligibilityCheckSave
        Return MyBase.Channel.ConnectionForEligibilityCheckSave(data, bUpdatetblConnectionOnly, dealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Object) mirrors the synchronous form's untyped return; the awaited value still needs
    ''' converting.
    ''' </summary>
    Public Function ConnectionForEligibilityCheckSaveAsync(ByVal data As System.Data.DataSet, ByVal bUpdatetblConnectionOnly As Boolean, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.ConnectionForEligibilityCheckSaveAsync
        Return MyBase.Channel.ConnectionForEligibilityCheckSaveAsync(data, bUpdatetblConnectionOnly, dealerCode)
    End Function
    
    ''' <summary>
    ''' Also returns Object. SaleOrderID and supplierResponseID are both Integer, so passing them in
    ''' swapped order would go unnoticed by the compiler and reach the service reversed.
    ''' </summary>
    Public Function UpdateSaleOrderSupplierResponse(ByVal SaleOrderID As Integer, ByVal supplierResponseID As Integer, ByVal DealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.UpdateSaleOrderSupplierResponse
        Return MyBase.Channel.UpdateSaleOrderSupplierResponse(SaleOrderID, supplierResponseID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin; the awaited Object needs the same conversion as the synchronous result.
    ''' </summary>
    Public Function UpdateSaleOrderSupplierResponseAsync(ByVal SaleOrderID As Integer, ByVal supplierResponseID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.UpdateSaleOrderSupplierResponseAsync
        Return MyBase.Channel.UpdateSaleOrderSupplierResponseAsync(SaleOrderID, supplierResponseID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the service's DataSet of supplier response statuses
    ''' as it stands.
    ''' </summary>
    Public Function SupplierRespondStatusList(ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierRespondStatusList
        Return MyBase.Channel.SupplierRespondStatusList(DealerCode)
    End Function
    
    Public Function SupplierRespondStatusListAsync(ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierRespondStatusListAsync
        Return MyBase.Channel.SupplierRespondStatusListAsync(DealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a return/reject DataSet with just the dealer code and returns the DataSet the service
    ''' replies with.
    ''' </summary>
    Public Function ReturnRejectUpdate(ByVal dsReturnReject As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReturnRejectUpdate
        Return MyBase.Channel.ReturnRejectUpdate(dsReturnReject, strDealerCode)
    End Function
    
    Public Function ReturnRejectUpdateAsync(ByVal dsReturnReject As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReturnRejectUpdateAsync
        Return MyBase.Channel.ReturnRejectUpdateAsync(dsReturnReject, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Six arguments are forwarded in declared order, with siteID last after the dealer code.
    ''' EmpID, ShiftID, WorkstationID and siteID are all Integer, so a misordered call still
    ''' compiles and sends values to the wrong parameters.
    ''' </summary>
    Public Function ReturnRejectConfirm(ByVal dsReturnReject As System.Data.DataSet, ByVal EmpID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal siteID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReturnRejectConfirm
        Return MyBase.Channel.ReturnRejectConfirm(dsReturnReject, EmpID, ShiftID, WorkstationID, strDealerCode, siteID)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of ReturnRejectConfirm with the identical six-argument order.
    ''' </summary>
    Public Function ReturnRejectConfirmAsync(ByVal dsReturnReject As System.Data.DataSet, ByVal EmpID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal siteID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReturnRejectConfirmAsync
        Return MyBase.Channel.ReturnRejectConfirmAsync(dsReturnReject, EmpID, ShiftID, WorkstationID, strDealerCode, siteID)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list, returned as a DataSet.
    ''' </summary>
    Public Function ScheduleList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ScheduleList
        Return MyBase.Channel.ScheduleList(strDealerCode)
    End Function
    
    Public Function ScheduleListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ScheduleListAsync
        Return MyBase.Channel.ScheduleListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the schedule DataSet and returns the DataSet the service replies with, rather than a
    ''' count or a flag.
    ''' </summary>
    Public Function ScheduleSave(ByVal dsSchedule As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ScheduleSave
        Return MyBase.Channel.ScheduleSave(dsSchedule, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of ScheduleSave.
    ''' </summary>
    Public Function ScheduleSaveAsync(ByVal dsSchedule As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ScheduleSaveAsync
        Return MyBase.Channel.ScheduleSaveAsync(dsSchedule, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list, returned as a DataSet.
    ''' </summary>
    Public Function SaleOrderTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderTypeList
        Return MyBase.Channel.SaleOrderTypeList(strDealerCode)
    End Function
    
    Public Function SaleOrderTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderTypeListAsync
        Return MyBase.Channel.SaleOrderTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The AccountIntegration operations that follow put strDealerCode first, unlike most earlier
    ''' operations where the dealer code comes last. The list variants take only the dealer code and
    ''' return a DataSet.
    ''' </summary>
    Public Function AccountIntegrationInvoiceDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationInvoiceDetailList
        Return MyBase.Channel.AccountIntegrationInvoiceDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationInvoiceDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationInvoiceDetailListAsync
        Return MyBase.Channel.AccountIntegrationInvoiceDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The save and update variants take the dealer code and then a DataSet, and return the Boolean
    ''' the service replies with. The Boolean is passed back unchanged, so interpreting it is left
    ''' to the caller.
    ''' </summary>
    Public Function AccountIntegrationInvoiceSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationInvoiceSave
        Return MyBase.Channel.AccountIntegrationInvoiceSave(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Its task completes with the service's Boolean reply.
    ''' </summary>
    Public Function AccountIntegrationInvoiceSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationInvoiceSaveAsync
        Return MyBase.Channel.AccountIntegrationInvoiceSaveAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Same dealer-code-then-DataSet order and Boolean return as the invoice save above.
    ''' </summary>
    Public Function AccountIntegrationCustomerSave(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCustomerSave
        Return MyBase.Channel.AccountIntegrationCustomerSave(strDealerCode, dsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationCustomerSaveAsync(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCustomerSaveAsync
        Return MyBase.Channel.AccountIntegrationCustomerSaveAsync(strDealerCode, dsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationProductInvoiceDetail(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationProductInvoiceDetail
        Return MyBase.Channel.AccountIntegrationProductInvoiceDetail(strDealerCode)
    End Function
    
    Public Function AccountIntegrationProductInvoiceDetailAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationProductInvoiceDetailAsync
        Return MyBase.Channel.AccountIntegrationProductInvoiceDetailAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet, from a different operation than the one that
    ''' follows.
    ''' </summary>
    Public Function AccountIntegrationProductCashBackPaymentDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationProductCashBackPaymentDetailList
        Return MyBase.Channel.AccountIntegrationProductCashBackPaymentDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationProductCashBackPaymentDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationProductCashBackPaymentDetailListAsync
        Return MyBase.Channel.AccountIntegrationProductCashBackPaymentDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the dealer code alone, like the product cash-back list above, but calls its own
    ''' channel operation.
    ''' </summary>
    Public Function AccountIntegrationCashBackPaymentDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCashBackPaymentDetailList
        Return MyBase.Channel.AccountIntegrationCashBackPaymentDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationCashBackPaymentDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCashBackPaymentDetailListAsync
        Return MyBase.Channel.AccountIntegrationCashBackPaymentDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer code first, then the DataSet; the Boolean reply is returned as it stands.
    ''' </summary>
    Public Function AccountIntegrationCashBackPaymentSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCashBackPaymentSave
        Return MyBase.Channel.AccountIntegrationCashBackPaymentSave(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationCashBackPaymentSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCashBackPaymentSaveAsync
        Return MyBase.Channel.AccountIntegrationCashBackPaymentSaveAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationRejectedCashBackDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationRejectedCashBackDetailList
        Return MyBase.Channel.AccountIntegrationRejectedCashBackDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationRejectedCashBackDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationRejectedCashBackDetailListAsync
        Return MyBase.Channel.AccountIntegrationRejectedCashBackDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same save pattern: dealer code, DataSet, Boolean reply.
    ''' </summary>
    Public Function AccountIntegrationRejectedCashBackSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationRejectedCashBackSave
        Return MyBase.Channel.AccountIntegrationRejectedCashBackSave(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationRejectedCashBackSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationRejectedCashBackSaveAsync
        Return MyBase.Channel.AccountIntegrationRejectedCashBackSaveAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationCustomerDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCustomerDetailList
        Return MyBase.Channel.AccountIntegrationCustomerDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationCustomerDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationCustomerDetailListAsync
        Return MyBase.Channel.AccountIntegrationCustomerDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationContraDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationContraDetailList
        Return MyBase.Channel.AccountIntegrationContraDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationContraDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationContraDetailListAsync
        Return MyBase.Channel.AccountIntegrationContraDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationExchangeDiffDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationExchangeDiffDetailList
        Return MyBase.Channel.AccountIntegrationExchangeDiffDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationExchangeDiffDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationExchangeDiffDetailListAsync
        Return MyBase.Channel.AccountIntegrationExchangeDiffDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer code first, then the DataSet; the Boolean comes straight from the service.
    ''' </summary>
    Public Function AccountIntegrationContraSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationContraSave
        Return MyBase.Channel.AccountIntegrationContraSave(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationContraSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationContraSaveAsync
        Return MyBase.Channel.AccountIntegrationContraSaveAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Named DetailSave rather than Save, but it has the same dealer-code, DataSet and Boolean
    ''' shape as the other saves.
    ''' </summary>
    Public Function AccountIntegrationExchangeDiffDetailSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationExchangeDiffDetailSave
        Return MyBase.Channel.AccountIntegrationExchangeDiffDetailSave(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationExchangeDiffDetailSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationExchangeDiffDetailSaveAsync
        Return MyBase.Channel.AccountIntegrationExchangeDiffDetailSaveAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationReturnPoolChangesList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationReturnPoolChangesList
        Return MyBase.Channel.AccountIntegrationReturnPoolChangesList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationReturnPoolChangesListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationReturnPoolChangesListAsync
        Return MyBase.Channel.AccountIntegrationReturnPoolChangesListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves the return-pool changes with the usual dealer-code-then-DataSet order and Boolean
    ''' reply.
    ''' </summary>
    Public Function AccountIntegrationReturnPoolChangesSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationReturnPoolChangesSave
        Return MyBase.Channel.AccountIntegrationReturnPoolChangesSave(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationReturnPoolChangesSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationReturnPoolChangesSaveAsync
        Return MyBase.Channel.AccountIntegrationReturnPoolChangesSaveAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationStockAdjustmentDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationStockAdjustmentDetailList
        Return MyBase.Channel.AccountIntegrationStockAdjustmentDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationStockAdjustmentDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationStockAdjustmentDetailListAsync
        Return MyBase.Channel.AccountIntegrationStockAdjustmentDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationNetworkCommissionDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationNetworkCommissionDetailList
        Return MyBase.Channel.AccountIntegrationNetworkCommissionDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationNetworkCommissionDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationNetworkCommissionDetailListAsync
        Return MyBase.Channel.AccountIntegrationNetworkCommissionDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Update variant with the dealer code first and the commission DataSet second, returning the
    ''' service's Boolean.
    ''' </summary>
    Public Function AccountIntegrationNetworkCommissionUpdate(ByVal strDealerCode As String, ByVal dsAccountIntegrationNetworkCommission As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationNetworkCommissionUpdate
        Return MyBase.Channel.AccountIntegrationNetworkCommissionUpdate(strDealerCode, dsAccountIntegrationNetworkCommission)
    End Function
    
    Public Function AccountIntegrationNetworkCommissionUpdateAsync(ByVal strDealerCode As String, ByVal dsAccountIntegrationNetworkCommission As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationNetworkCommissionUpdateAsync
        Return MyBase.Channel.AccountIntegrationNetworkCommissionUpdateAsync(strDealerCode, dsAccountIntegrationNetworkCommission)
    End Function
    
    ''' <summary>
    ''' Update variant with the usual dealer-code-then-DataSet order and Boolean reply.
    ''' </summary>
    Public Function AccountIntegrationStockAdjustmentUpdate(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationStockAdjustmentUpdate
        Return MyBase.Channel.AccountIntegrationStockAdjustmentUpdate(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationStockAdjustmentUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationStockAdjustmentUpdateAsync
        Return MyBase.Channel.AccountIntegrationStockAdjustmentUpdateAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationSupplierReturnDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationSupplierReturnDetailList
        Return MyBase.Channel.AccountIntegrationSupplierReturnDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationSupplierReturnDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationSupplierReturnDetailListAsync
        Return MyBase.Channel.AccountIntegrationSupplierReturnDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the other AccountIntegration updates, this one returns Object rather than Boolean.
    ''' Callers therefore cannot treat the reply as a success flag without converting it first.
    ''' </summary>
    Public Function AccountIntegrationPostPostSupplierReturnUpdate(ByVal strDealerCode As String, ByVal dsPostSupplierReturnDataSet As System.Data.DataSet) As Object Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationPostPostSupplierReturnUpdate
        Return MyBase.Channel.AccountIntegrationPostPostSupplierReturnUpdate(strDealerCode, dsPostSupplierReturnDataSet)
    End Function
    
    ''' <summary>
    ''' Task(Of Object) matches the synchronous form's untyped reply.
    ''' </summary>
    Public Function AccountIntegrationPostPostSupplierReturnUpdateAsync(ByVal strDealerCode As String, ByVal dsPostSupplierReturnDataSet As System.Data.DataSet) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationPostPostSupplierReturnUpdateAsync
        Return MyBase.Channel.AccountIntegrationPostPostSupplierReturnUpdateAsync(strDealerCode, dsPostSupplierReturnDataSet)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationSelfBillDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationSelfBillDetailList
        Return MyBase.Channel.AccountIntegrationSelfBillDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationSelfBillDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationSelfBillDetailListAsync
        Return MyBase.Channel.AccountIntegrationSelfBillDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Update variant with the usual dealer-code-then-DataSet order and Boolean reply.
    ''' </summary>
    Public Function AccountIntegrationSelfBillUpdate(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationSelfBillUpdate
        Return MyBase.Channel.AccountIntegrationSelfBillUpdate(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationSelfBillUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationSelfBillUpdateAsync
        Return MyBase.Channel.AccountIntegrationSelfBillUpdateAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationPaymentDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationPaymentDetailList
        Return MyBase.Channel.AccountIntegrationPaymentDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationPaymentDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationPaymentDetailListAsync
        Return MyBase.Channel.AccountIntegrationPaymentDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Update variant with the dealer code first, the DataSet second, and a Boolean reply.
    ''' </summary>
    Public Function AccountIntegrationPaymentUpdate(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationPaymentUpdate
        Return MyBase.Channel.AccountIntegrationPaymentUpdate(strDealerCode, dsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationPaymentUpdateAsync(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationPaymentUpdateAsync
        Return MyBase.Channel.AccountIntegrationPaymentUpdateAsync(strDealerCode, dsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function AccountIntegrationGRNDetailList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationGRNDetailList
        Return MyBase.Channel.AccountIntegrationGRNDetailList(strDealerCode)
    End Function
    
    Public Function AccountIntegrationGRNDetailListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationGRNDetailListAsync
        Return MyBase.Channel.AccountIntegrationGRNDetailListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Update variant with the usual dealer-code-then-DataSet order and Boolean reply.
    ''' </summary>
    Public Function AccountIntegrationGRNUpdate(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationGRNUpdate
        Return MyBase.Channel.AccountIntegrationGRNUpdate(strDealerCode, dsdsAccountIntegration)
    End Function
    
    Public Function AccountIntegrationGRNUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationGRNUpdateAsync
        Return MyBase.Channel.AccountIntegrationGRNUpdateAsync(strDealerCode, dsdsAccountIntegration)
    End Function
    
    ''' <summary>
    ''' iInvalid is an Integer forwarded after the dealer code. Its values are interpreted only by
    ''' the service; nothing here limits them.
    ''' </summary>
    Public Function AccountIntegrationInvalidTransactions(ByVal strDealerCode As String, ByVal iInvalid As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationInvalidTransactions
        Return MyBase.Channel.AccountIntegrationInvalidTransactions(strDealerCode, iInvalid)
    End Function
    
    ''' <summary>
    ''' Task-returning twin with the same dealer-code-then-iInvalid order.
    ''' </summary>
    Public Function AccountIntegrationInvalidTransactionsAsync(ByVal strDealerCode As String, ByVal iInvalid As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountIntegrationInvalidTransactionsAsync
        Return MyBase.Channel.AccountIntegrationInvalidTransactionsAsync(strDealerCode, iInvalid)
    End Function
    
    ''' <summary>
    ''' Six arguments: two dates, two Boolean flags, the dealer code, and then intSalesOrderID. The
    ''' Boolean parameters sit side by side, as do the two dates, so swapping either pair compiles
    ''' but changes what the service receives.
    ''' </summary>
    Public Function SaleOrderPayment(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal bSaleOrderPayment As Boolean, ByVal bAllowSeenonSalesCommission As Boolean, ByVal strDealerCode As String, ByVal intSalesOrderID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderPayment
        Return MyBase.Channel.SaleOrderPayment(dtDateFrom, dtDateTo, bSaleOrderPayment, bAllowSeenonSalesCommission, strDealerCode, intSalesOrderID)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of SaleOrderPayment with the identical argument order.
    ''' </summary>
    Public Function SaleOrderPaymentAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal bSaleOrderPayment As Boolean, ByVal bAllowSeenonSalesCommission As Boolean, ByVal strDealerCode As String, ByVal intSalesOrderID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderPaymentAsync
        Return MyBase.Channel.SaleOrderPaymentAsync(dtDateFrom, dtDateTo, bSaleOrderPayment, bAllowSeenonSalesCommission, strDealerCode, intSalesOrderID)
    End Function
    
    ''' <summary>
    ''' Sends the dealer code, login name and password as string arguments in that order, and
    ''' returns the String the service replies with. All three are strings, so a misordered call
    ''' compiles without complaint.
    ''' </summary>
    Public Function ValidateDistributerEmplayee(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String) As String Implements EmailReaderService.ws.wsMainSoap.ValidateDistributerEmplayee
        Return MyBase.Channel.ValidateDistributerEmplayee(strDealerCode, strLoginName, strPassword)
    End Function
    
    ''' <summary>
    ''' Task-returning twin; its task yields the service's String reply.
    ''' </summary>
    Public Function ValidateDistributerEmplayeeAsync(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.ValidateDistributerEmplayeeAsync
        Return MyBase.Channel.ValidateDistributerEmplayeeAsync(strDealerCode, strLoginName, strPassword)
    End Function
    
    ''' <summary>
    ''' nFunctionID follows the dealer code and is forwarded unchanged; the returned DataSet comes
    ''' straight from the service.
    ''' </summary>
    Public Function ListEmployee(ByVal strDealerCode As String, ByVal nFunctionID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListEmployee
        Return MyBase.Channel.ListEmployee(strDealerCode, nFunctionID)
    End Function
    
    Public Function ListEmployeeAsync(ByVal strDealerCode As String, ByVal nFunctionID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListEmployeeAsync
        Return MyBase.Channel.ListEmployeeAsync(strDealerCode, nFunctionID)
    End Function
    
    ''' <summary>
    ''' Dealer code first, then the employee ID; the DataSet reply is returned as it stands.
    ''' </summary>
    Public Function ValidateEmployeeforSupplier(ByVal strDealerCode As String, ByVal nEmployeeID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ValidateEmployeeforSupplier
        Return MyBase.Channel.ValidateEmployeeforSupplier(strDealerCode, nEmployeeID)
    End Function
    
    Public Function ValidateEmployeeforSupplierAsync(ByVal strDealerCode As String, ByVal nEmployeeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ValidateEmployeeforSupplierAsync
        Return MyBase.Channel.ValidateEmployeeforSupplierAsync(strDealerCode, nEmployeeID)
    End Function
    
    ''' <summary>
    ''' Ten arguments go to the channel in exactly this order. Neighbouring parameters often share a
    ''' type (two Integer IDs, then three strings, later two dates), so order must be checked by
    ''' name, because the compiler will not catch a swap.
    ''' </summary>
    Public Function GetUnderWarrantyReturnlist(ByVal intDepartmentID As Integer, ByVal intCatogeryID As Integer, ByVal strProductName As String, ByVal strProductCode As String, ByVal strTrackableNumber As String, ByVal intSupplierId As Integer, ByVal strCustomer As String, ByVal dtReturnFromDate As Date, ByVal dtReturnToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetUnderWarrantyReturnlist
        Return MyBase.Channel.GetUnderWarrantyReturnlist(intDepartmentID, intCatogeryID, strProductName, strProductCode, strTrackableNumber, intSupplierId, strCustomer, dtReturnFromDate, dtReturnToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin with the same ten-argument order.
    ''' </summary>
    Public Function GetUnderWarrantyReturnlistAsync(ByVal intDepartmentID As Integer, ByVal intCatogeryID As Integer, ByVal strProductName As String, ByVal strProductCode As String, ByVal strTrackableNumber As String, ByVal intSupplierId As Integer, ByVal strCustomer As String, ByVal dtReturnFromDate As Date, ByVal dtReturnToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetUnderWarrantyReturnlistAsync
        Return MyBase.Channel.GetUnderWarrantyReturnlistAsync(intDepartmentID, intCatogeryID, strProductName, strProductCode, strTrackableNumber, intSupplierId, strCustomer, dtReturnFromDate, dtReturnToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Dealer-code-only list returned as a DataSet.
    ''' </summary>
    Public Function ListInvoiceStatus(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListInvoiceStatus
        Return MyBase.Channel.ListInvoiceStatus(strDealerCode)
    End Function
    
    Public Function ListInvoiceStatusAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListInvoiceStatusAsync
        Return MyBase.Channel.ListInvoiceStatusAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the dealer code and container ID and returns the service's Boolean reply as it
    ''' stands.
    ''' </summary>
    Public Function CheckInventoryContainer(ByVal strDealerCode As String, ByVal iContainerID As Integer) As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckInventoryContainer
        Return MyBase.Channel.CheckInventoryContainer(strDealerCode, iContainerID)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of CheckInventoryContainer; its task completes with the same Boolean.
    ''' </summary>
    Public Function CheckInventoryContainerAsync(ByVal strDealerCode As String, ByVal iContainerID As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckInventoryContainerAsync
        Return MyBase.Channel.CheckInventoryContainerAsync(strDealerCode, iContainerID)
    End Function
End Class
