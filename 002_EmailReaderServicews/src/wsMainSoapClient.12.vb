' Exposes a client for the wsMainSoap service contract by deriving from the WCF ClientBase class,
' so each member sends its call over the channel that ClientBase builds for this instance. Each
' operation appears as a blocking call and as an Async call returning a Task, and both forward
' their arguments unchanged to MyBase.Channel. A few operations use wrapped request and response
' message types. For these, a hidden overload implements the contract with the message objects,
' while a public overload with plain parameters fills a request, calls back through the contract
' interface and unwraps the result. The channel is the only state the members share, so all calls
' on one instance use the same channel and are affected together if it faults or is closed.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Returns the channel's Task directly without awaiting it. Nothing here catches errors, so a
    ''' service fault or communication failure reaches the caller through the task, when it is
    ''' awaited or its result is read. The DataSet result is the task's value.
    ''' </summary>
    Public Function PrepayConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileInsertAsync
        Return MyBase.Channel.PrepayConnectionFileInsertAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-level overload from code completion in editors
    ''' that honour the attribute. It is the member that implements the contract operation: it takes
    ''' a whole PrepayConnectionFileInsertWithStatus request and returns the wrapper response, so
    ''' code that already holds a request object can send it as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PrepayConnectionFileInsert1(ByVal request As EmailReaderService.ws.PrepayConnectionFileInsertWithStatus) As EmailReaderService.ws.PrepayConnectionFileInsertWithStatus1 Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileInsert1
        Return MyBase.Channel.PrepayConnectionFileInsert1(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload for callers that hold loose values. It is not marked Implements, so it
    ''' is not part of the contract. The four arguments are copied into a new request object field
    ''' by field, the call goes through the message-level overload, and only the result property is
    ''' read back from the response.
    ''' </summary>
    Public Function PrepayConnectionFileInsert1(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.PrepayConnectionFileInsertWithStatus = New EmailReaderService.ws.PrepayConnectionFileInsertWithStatus()
        inValue.ds = ds
        inValue.bRunbyService = bRunbyService
        inValue.bRunImmediately = bRunImmediately
        inValue.strDealerCode = strDealerCode
        ' Casting Me to the contract interface binds the call to whichever class member Implements
        ' PrepayConnectionFileInsert1, which is the request-taking overload above. It does not
        ' leave the choice to overload resolution on the class, so renaming or re-overloading the
        ' class methods cannot redirect this call.
        Dim retVal As EmailReaderService.ws.PrepayConnectionFileInsertWithStatus1 = CType(Me,EmailReaderService.ws.wsMainSoap).PrepayConnectionFileInsert1(inValue)
        ' If the call throws, the exception propagates and nothing is returned. If the response's
        ' result property is Nothing, the caller receives Nothing, because no check is made here.
        Return retVal.PrepayConnectionFileInsertWithStatusResult
    End Function
    
    ''' <summary>
    ''' Task-returning counterpart of the message-level overload. Its Task resolves to the
    ''' PrepayConnectionFileInsertWithStatus1 wrapper, not to a DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PrepayConnectionFileInsert1Async(ByVal request As EmailReaderService.ws.PrepayConnectionFileInsertWithStatus) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PrepayConnectionFileInsertWithStatus1) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileInsert1Async
        Return MyBase.Channel.PrepayConnectionFileInsert1Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking flat overload, but returns the Task of the wrapper
    ''' response without unwrapping it. A caller must read
    ''' PrepayConnectionFileInsertWithStatusResult from the completed task to reach the DataSet.
    ''' </summary>
    Public Function PrepayConnectionFileInsert1Async(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.PrepayConnectionFileInsertWithStatus1)
        Dim inValue As EmailReaderService.ws.PrepayConnectionFileInsertWithStatus = New EmailReaderService.ws.PrepayConnectionFileInsertWithStatus()
        inValue.ds = ds
        inValue.bRunbyService = bRunbyService
        inValue.bRunImmediately = bRunImmediately
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).PrepayConnectionFileInsert1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes an import reference string instead of a DataSet, plus the same bRunbyService and
    ''' bRunImmediately flags that the insert request carries. The two Boolean arguments are
    ''' adjacent and share a type, so swapping them at a call site compiles without complaint and
    ''' sends the flags reversed.
    ''' </summary>
    Public Function PrepayConnectionFileUpdate(ByVal ImportRef As String, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileUpdate
        Return MyBase.Channel.PrepayConnectionFileUpdate(ImportRef, bRunbyService, bRunImmediately, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same four arguments in the same order as the blocking call. The Task yields the DataSet once
    ''' the reply arrives.
    ''' </summary>
    Public Function PrepayConnectionFileUpdateAsync(ByVal ImportRef As String, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileUpdateAsync
        Return MyBase.Channel.PrepayConnectionFileUpdateAsync(ImportRef, bRunbyService, bRunImmediately, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The ID and the dealer code both pass straight through. No check is made here on an ID of
    ''' zero or a negative ID, so such values are sent like any other.
    ''' </summary>
    Public Function PrepayConnectionFileList(ByVal ID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileList
        Return MyBase.Channel.PrepayConnectionFileList(ID, strDealerCode)
    End Function
    
    Public Function PrepayConnectionFileListAsync(ByVal ID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PrepayConnectionFileListAsync
        Return MyBase.Channel.PrepayConnectionFileListAsync(ID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The trackable number is a string and is sent as the caller supplies it. This method neither
    ''' trims it nor validates it, and an empty or Nothing value is not rejected.
    ''' </summary>
    Public Function TrackableItemSearchForDealer(ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemSearchForDealer
        Return MyBase.Channel.TrackableItemSearchForDealer(TrackableNo, strDealerCode)
    End Function
    
    Public Function TrackableItemSearchForDealerAsync(ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemSearchForDealerAsync
        Return MyBase.Channel.TrackableItemSearchForDealerAsync(TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes with an Integer network selector. Because Option Strict is on, a
    ''' Long or Decimal network value must be converted by the caller before the call compiles.
    ''' </summary>
    Public Function ProductSupplierCodeUpdate(ByVal ds As System.Data.DataSet, ByVal inetwork As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCodeUpdate
        Return MyBase.Channel.ProductSupplierCodeUpdate(ds, inetwork, strDealerCode)
    End Function
    
    Public Function ProductSupplierCodeUpdateAsync(ByVal ds As System.Data.DataSet, ByVal inetwork As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierCodeUpdateAsync
        Return MyBase.Channel.ProductSupplierCodeUpdateAsync(ds, inetwork, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends only the dealer code, which most operations here pass as their last argument. The
    ''' string is forwarded without any null or empty check.
    ''' </summary>
    Public Function SelectNetworkDealerForImport(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelectNetworkDealerForImport
        Return MyBase.Channel.SelectNetworkDealerForImport(strDealerCode)
    End Function
    
    Public Function SelectNetworkDealerForImportAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelectNetworkDealerForImportAsync
        Return MyBase.Channel.SelectNetworkDealerForImportAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' NetworkId comes before the dealer code, matching the contract's parameter order. The
    ''' returned DataSet is passed back as received, including Nothing, since nothing is checked
    ''' before returning it.
    ''' </summary>
    Public Function ConnectionImportMandatoryFieldList(ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionImportMandatoryFieldList
        Return MyBase.Channel.ConnectionImportMandatoryFieldList(NetworkId, strDealerCode)
    End Function
    
    Public Function ConnectionImportMandatoryFieldListAsync(ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionImportMandatoryFieldListAsync
        Return MyBase.Channel.ConnectionImportMandatoryFieldListAsync(NetworkId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dsChanges DataSet is handed to the channel as is. This method calls neither GetChanges
    ''' nor AcceptChanges, so the rows that are sent and their row states depend entirely on what
    ''' the caller placed in the DataSet.
    ''' </summary>
    Public Function SaveConnectionConfiguration(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveConnectionConfiguration
        Return MyBase.Channel.SaveConnectionConfiguration(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveConnectionConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveConnectionConfigurationAsync
        Return MyBase.Channel.SaveConnectionConfigurationAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as SaveConnectionConfiguration: a DataSet and dealer code in, a DataSet out. The
    ''' two are separate contract operations, and nothing here stops one's data from being sent to
    ''' the other.
    ''' </summary>
    Public Function SaveItemReceivingConfiguration(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveItemReceivingConfiguration
        Return MyBase.Channel.SaveItemReceivingConfiguration(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveItemReceivingConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveItemReceivingConfigurationAsync
        Return MyBase.Channel.SaveItemReceivingConfigurationAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Header and detail saves are independent calls, and nothing in this class orders them. A
    ''' caller that needs SaveConnectionConfiguration to finish first must wait for it before making
    ''' this call; with the Async forms, that means awaiting the first task before starting the
    ''' second.
    ''' </summary>
    Public Function SaveConnectionConfigurationDetail(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveConnectionConfigurationDetail
        Return MyBase.Channel.SaveConnectionConfigurationDetail(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveConnectionConfigurationDetailAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveConnectionConfigurationDetailAsync
        Return MyBase.Channel.SaveConnectionConfigurationDetailAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Detail counterpart of SaveItemReceivingConfiguration. The same rule holds: no ordering
    ''' between header and detail saves is enforced here.
    ''' </summary>
    Public Function SaveItemReceivingConfigurationDetail(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveItemReceivingConfigurationDetail
        Return MyBase.Channel.SaveItemReceivingConfigurationDetail(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveItemReceivingConfigurationDetailAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveItemReceivingConfigurationDetailAsync
        Return MyBase.Channel.SaveItemReceivingConfigurationDetailAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes two Integer selectors, network first and configuration ID second. Both have the same
    ''' type, so swapping them compiles and silently changes what is requested.
    ''' </summary>
    Public Function ConnectionConfigurationList(ByVal networkId As Integer, ByVal ConnectionConfigurationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionConfigurationList
        Return MyBase.Channel.ConnectionConfigurationList(networkId, ConnectionConfigurationId, strDealerCode)
    End Function
    
    Public Function ConnectionConfigurationListAsync(ByVal networkId As Integer, ByVal ConnectionConfigurationId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionConfigurationListAsync
        Return MyBase.Channel.ConnectionConfigurationListAsync(networkId, ConnectionConfigurationId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SupplierId precedes ConfigId. As with ConnectionConfigurationList, a swap of these two
    ''' Integers is not caught by the compiler.
    ''' </summary>
    Public Function SupplierConfigurationList(ByVal SupplierId As Integer, ByVal ConfigId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierConfigurationList
        Return MyBase.Channel.SupplierConfigurationList(SupplierId, ConfigId, strDealerCode)
    End Function
    
    Public Function SupplierConfigurationListAsync(ByVal SupplierId As Integer, ByVal ConfigId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierConfigurationListAsync
        Return MyBase.Channel.SupplierConfigurationListAsync(SupplierId, ConfigId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends only the dealer code; the map list comes back as a DataSet without any filtering on
    ''' the client side.
    ''' </summary>
    Public Function ConnectionImportMapList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionImportMapList
        Return MyBase.Channel.ConnectionImportMapList(strDealerCode)
    End Function
    
    Public Function ConnectionImportMapListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionImportMapListAsync
        Return MyBase.Channel.ConnectionImportMapListAsync(strDealerCode)
    End Function
    
    Public Function MapEventTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MapEventTypeList
        Return MyBase.Channel.MapEventTypeList(strDealerCode)
    End Function
    
    Public Function MapEventTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MapEventTypeListAsync
        Return MyBase.Channel.MapEventTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' iProductStatusID is forwarded as is, with no range check, ahead of the dealer code.
    ''' </summary>
    Public Function ProductImportList(ByVal iProductStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductImportList
        Return MyBase.Channel.ProductImportList(iProductStatusID, strDealerCode)
    End Function
    
    Public Function ProductImportListAsync(ByVal iProductStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductImportListAsync
        Return MyBase.Channel.ProductImportListAsync(iProductStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The other save operations in this class return a DataSet, but this one returns a Boolean
    ''' from the service. The boolIsNewProductEntry flag is passed through and is not checked
    ''' against the contents of dsProductImport.
    ''' </summary>
    Public Function ProductImportSave(ByVal dsProductImport As System.Data.DataSet, ByVal boolIsNewProductEntry As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductImportSave
        Return MyBase.Channel.ProductImportSave(dsProductImport, boolIsNewProductEntry, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task yields the Boolean. A False result is not turned into an exception here, so callers
    ''' must test the value themselves.
    ''' </summary>
    Public Function ProductImportSaveAsync(ByVal dsProductImport As System.Data.DataSet, ByVal boolIsNewProductEntry As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductImportSaveAsync
        Return MyBase.Channel.ProductImportSaveAsync(dsProductImport, boolIsNewProductEntry, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Selects one product import by its Integer ID. A DataSet comes back even for a single record,
    ''' and the caller reads the row from its tables.
    ''' </summary>
    Public Function SelectProductImport(ByVal iProductImportID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelectProductImport
        Return MyBase.Channel.SelectProductImport(iProductImportID, strDealerCode)
    End Function
    
    Public Function SelectProductImportAsync(ByVal iProductImportID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelectProductImportAsync
        Return MyBase.Channel.SelectProductImportAsync(iProductImportID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A category ID and the dealer code pass straight through to the channel.
    ''' </summary>
    Public Function ProofCategoryList(ByVal ProofCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofCategoryList
        Return MyBase.Channel.ProofCategoryList(ProofCategoryID, strDealerCode)
    End Function
    
    Public Function ProofCategoryListAsync(ByVal ProofCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofCategoryListAsync
        Return MyBase.Channel.ProofCategoryListAsync(ProofCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends dsChanges unchanged and returns the service's DataSet. This method performs no change
    ''' tracking of its own.
    ''' </summary>
    Public Function ProofCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofCategorySave
        Return MyBase.Channel.ProofCategorySave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProofCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofCategorySaveAsync
        Return MyBase.Channel.ProofCategorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a category ID followed by a field value ID, both Integer. Their order must match the
    ''' contract, since the compiler cannot tell them apart.
    ''' </summary>
    Public Function ProofCategoryListAndProofFieldValues(ByVal ProofCategoryID As Integer, ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProofCategoryListAndProofFieldValues
        Return MyBase.Channel.ProofCategoryListAndProofFieldValues(ProofCategoryID, ProofFieldValueID, strDealerCode)
    End Function
    
    Public Function ProofCategoryListAndProofFieldValuesAsync(ByVal ProofCategoryID As Integer, ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProofCategoryListAndProofFieldValuesAsync
        Return MyBase.Channel.ProofCategoryListAndProofFieldValuesAsync(ProofCategoryID, ProofFieldValueID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SaleSourceID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function SaleSourceList(ByVal SaleSourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleSourceList
        Return MyBase.Channel.SaleSourceList(SaleSourceID, strDealerCode)
    End Function
    
    Public Function SaleSourceListAsync(ByVal SaleSourceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleSourceListAsync
        Return MyBase.Channel.SaleSourceListAsync(SaleSourceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Get3IDs is the only operation here that takes an array. The addtions array is handed to the
    ''' channel as passed, and an empty array and Nothing are not treated differently here. The
    ''' three leading Integers follow the order proposition, tariff, handset.
    ''' </summary>
    Public Function Get3IDs(ByVal iproposition As Integer, ByVal itariffId As Integer, ByVal ihandsetid As Integer, ByVal addtions() As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.Get3IDs
        Return MyBase.Channel.Get3IDs(iproposition, itariffId, ihandsetid, addtions, strDealerCode)
    End Function
    
    Public Function Get3IDsAsync(ByVal iproposition As Integer, ByVal itariffId As Integer, ByVal ihandsetid As Integer, ByVal addtions() As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.Get3IDsAsync
        Return MyBase.Channel.Get3IDsAsync(iproposition, itariffId, ihandsetid, addtions, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SynchronisingID is the only operation with no parameters at all, not even a dealer code. It
    ''' returns an Integer straight from the channel.
    ''' </summary>
    Public Function SynchronisingID() As Integer Implements EmailReaderService.ws.wsMainSoap.SynchronisingID
        Return MyBase.Channel.SynchronisingID
    End Function
    
    Public Function SynchronisingIDAsync() As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SynchronisingIDAsync
        Return MyBase.Channel.SynchronisingIDAsync
    End Function
    
    ''' <summary>
    ''' Message-level form of ProductSynchronizing, hidden from code completion. The response
    ''' carries both SynchronizingID and ProductSynchronizingResult, and both must be read from it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSynchronizing(ByVal request As EmailReaderService.ws.ProductSynchronizingRequest) As EmailReaderService.ws.ProductSynchronizingResponse Implements EmailReaderService.ws.wsMainSoap.ProductSynchronizing
        Return MyBase.Channel.ProductSynchronizing(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that copies all eleven inputs into a ProductSynchronizingRequest. This
    ''' includes the current value of the ByRef SynchronizingID, so the value the caller holds is
    ''' sent to the service as well as being overwritten on return.
    ''' </summary>
    Public Function ProductSynchronizing(ByVal DSConsideredProduct As System.Data.DataSet, ByVal DSProductType As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal RepositoryURL As String, ByVal FinacialDetailFrom As Date, ByVal Latest As Boolean, ByVal RepositoryCode As String, ByVal DealerCode As String, ByRef SynchronizingID As Integer, ByVal IsSynchronizeWithRRP As Boolean, ByVal iSiteID As Integer) As Integer
        Dim inValue As EmailReaderService.ws.ProductSynchronizingRequest = New EmailReaderService.ws.ProductSynchronizingRequest()
        inValue.DSConsideredProduct = DSConsideredProduct
        inValue.DSProductType = DSProductType
        inValue.EmployeeID = EmployeeID
        inValue.RepositoryURL = RepositoryURL
        inValue.FinacialDetailFrom = FinacialDetailFrom
        inValue.Latest = Latest
        inValue.RepositoryCode = RepositoryCode
        inValue.DealerCode = DealerCode
        ' The incoming SynchronizingID is sent as it is. For example, a caller holding 0 sends 0,
        ' and if the response carries 15, the caller's variable reads 15 after this method
        ' returns.
        inValue.SynchronizingID = SynchronizingID
        inValue.IsSynchronizeWithRRP = IsSynchronizeWithRRP
        inValue.iSiteID = iSiteID
        Dim retVal As EmailReaderService.ws.ProductSynchronizingResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSynchronizing(inValue)
        ' The ByRef write happens only after the call succeeds. If the channel throws, the
        ' caller's SynchronizingID keeps its old value. The function result is
        ' ProductSynchronizingResult, a separate Integer from this one.
        SynchronizingID = retVal.SynchronizingID
        Return retVal.ProductSynchronizingResult
    End Function
    
    ''' <summary>
    ''' Takes the request object directly. Unlike the other message-level overloads here, it carries
    ''' no EditorBrowsable attribute. A Task cannot hand back a ByRef value, so the caller reads
    ''' both SynchronizingID and ProductSynchronizingResult from the completed response.
    ''' </summary>
    Public Function ProductSynchronizingAsync(ByVal request As EmailReaderService.ws.ProductSynchronizingRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSynchronizingResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSynchronizingAsync
        Return MyBase.Channel.ProductSynchronizingAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes three Integer filters, in the order check result, customer, sale order, followed by
    ''' DealerCode. All three share a type, so their order is not checked by the compiler.
    ''' </summary>
    Public Function Cv2AvsCheckResultList(ByVal Cv2AvsCheckResultID As Integer, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.Cv2AvsCheckResultList
        Return MyBase.Channel.Cv2AvsCheckResultList(Cv2AvsCheckResultID, CustomerID, SaleOrderID, DealerCode)
    End Function
    
    Public Function Cv2AvsCheckResultListAsync(ByVal Cv2AvsCheckResultID As Integer, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.Cv2AvsCheckResultListAsync
        Return MyBase.Channel.Cv2AvsCheckResultListAsync(Cv2AvsCheckResultID, CustomerID, SaleOrderID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Sends dsChanges with the dealer code and returns the service's DataSet unchanged.
    ''' </summary>
    Public Function Cv2AvsCheckResultSave(ByVal dsChanges As System.Data.DataSet, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.Cv2AvsCheckResultSave
        Return MyBase.Channel.Cv2AvsCheckResultSave(dsChanges, DealerCode)
    End Function
    
    Public Function Cv2AvsCheckResultSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.Cv2AvsCheckResultSaveAsync
        Return MyBase.Channel.Cv2AvsCheckResultSaveAsync(dsChanges, DealerCode)
    End Function
    
    ''' <summary>
    ''' Filters by ID, Name and Description. Name and Description are adjacent String parameters, so
    ''' swapping them compiles and sends each value in the other's place.
    ''' </summary>
    Public Function ReplenishingFormulaList(ByVal ReplenishingFormulaID As Integer, ByVal Name As String, ByVal Description As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReplenishingFormulaList
        Return MyBase.Channel.ReplenishingFormulaList(ReplenishingFormulaID, Name, Description, strDealerCode)
    End Function
    
    Public Function ReplenishingFormulaListAsync(ByVal ReplenishingFormulaID As Integer, ByVal Name As String, ByVal Description As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReplenishingFormulaListAsync
        Return MyBase.Channel.ReplenishingFormulaListAsync(ReplenishingFormulaID, Name, Description, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the changes DataSet and dealer code. No client-side validation of the formula rows
    ''' takes place.
    ''' </summary>
    Public Function ReplenishingFormulaSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReplenishingFormulaSave
        Return MyBase.Channel.ReplenishingFormulaSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ReplenishingFormulaSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReplenishingFormulaSaveAsync
        Return MyBase.Channel.ReplenishingFormulaSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the other list calls around it, this one takes the dealer code first and the ID
    ''' second. Because Option Strict is on, a call with the two swapped fails to compile, since
    ''' Integer and String do not convert implicitly.
    ''' </summary>
    Public Function VolumeBonusConnectionTypeList(ByVal strDealerCode As String, ByVal iVolumeBonusConnectionTypeID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusConnectionTypeList
        Return MyBase.Channel.VolumeBonusConnectionTypeList(strDealerCode, iVolumeBonusConnectionTypeID)
    End Function
    
    Public Function VolumeBonusConnectionTypeListAsync(ByVal strDealerCode As String, ByVal iVolumeBonusConnectionTypeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusConnectionTypeListAsync
        Return MyBase.Channel.VolumeBonusConnectionTypeListAsync(strDealerCode, iVolumeBonusConnectionTypeID)
    End Function
    
    ''' <summary>
    ''' VolumeBonusMatrix takes a network ID, while VolumeBonusMatrixList below takes a matrix ID.
    ''' Both are Integer, so calling the wrong one with the other's ID compiles without error.
    ''' </summary>
    Public Function VolumeBonusMatrix(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrix
        Return MyBase.Channel.VolumeBonusMatrix(iNetworkID, strDealerCode)
    End Function
    
    Public Function VolumeBonusMatrixAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrixAsync
        Return MyBase.Channel.VolumeBonusMatrixAsync(iNetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iVBMatrixID selects a single matrix; it is forwarded without a range check.
    ''' </summary>
    Public Function VolumeBonusMatrixList(ByVal iVBMatrixID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrixList
        Return MyBase.Channel.VolumeBonusMatrixList(iVBMatrixID, strDealerCode)
    End Function
    
    Public Function VolumeBonusMatrixListAsync(ByVal iVBMatrixID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrixListAsync
        Return MyBase.Channel.VolumeBonusMatrixListAsync(iVBMatrixID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends dsChanges and the dealer code to the service. Any validation, such as
    ''' VolumeBonusMatrixValidation, is a separate call that this method does not make.
    ''' </summary>
    Public Function VolumeBonusMatrixSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrixSave
        Return MyBase.Channel.VolumeBonusMatrixSave(dsChanges, strDealerCode)
    End Function
    
    Public Function VolumeBonusMatrixSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrixSaveAsync
        Return MyBase.Channel.VolumeBonusMatrixSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four Integer IDs, in the order accelerator, connection type, network, volume bonus, come
    ''' before the dealer code. The compiler cannot catch a reordering of them, so callers must
    ''' follow this order exactly.
    ''' </summary>
    Public Function VolumeBonusMatrixValidation(ByVal iAcceleratorID As Integer, ByVal iConnectionTypeID As Integer, ByVal iNetworkID As Integer, ByVal iVolumeBonusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrixValidation
        Return MyBase.Channel.VolumeBonusMatrixValidation(iAcceleratorID, iConnectionTypeID, iNetworkID, iVolumeBonusID, strDealerCode)
    End Function
    
    Public Function VolumeBonusMatrixValidationAsync(ByVal iAcceleratorID As Integer, ByVal iConnectionTypeID As Integer, ByVal iNetworkID As Integer, ByVal iVolumeBonusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusMatrixValidationAsync
        Return MyBase.Channel.VolumeBonusMatrixValidationAsync(iAcceleratorID, iConnectionTypeID, iNetworkID, iVolumeBonusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Network comes before accelerator here. This is the reverse of the order in
    ''' VolumeBonusMatrixValidation, where the accelerator precedes the network, so argument lists
    ''' copied between the two must be reordered.
    ''' </summary>
    Public Function VolumeBonusListForAcceleratorAndNetwork(ByVal iNetworkID As Integer, ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusListForAcceleratorAndNetwork
        Return MyBase.Channel.VolumeBonusListForAcceleratorAndNetwork(iNetworkID, iAcceleratorID, strDealerCode)
    End Function
    
    Public Function VolumeBonusListForAcceleratorAndNetworkAsync(ByVal iNetworkID As Integer, ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusListForAcceleratorAndNetworkAsync
        Return MyBase.Channel.VolumeBonusListForAcceleratorAndNetworkAsync(iNetworkID, iAcceleratorID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Year and month are forwarded as plain Integers with no range check. A month of 0 or 13 is
    ''' sent to the service unchanged.
    ''' </summary>
    Public Function VolumeBonusCaculateNetworkList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateNetworkList
        Return MyBase.Channel.VolumeBonusCaculateNetworkList(Year, month, strDealerCode)
    End Function
    
    Public Function VolumeBonusCaculateNetworkListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateNetworkListAsync
        Return MyBase.Channel.VolumeBonusCaculateNetworkListAsync(Year, month, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same Year, month and dealer code as VolumeBonusCaculateNetworkList, in the same
    ''' order, but is a separate operation with its own result.
    ''' </summary>
    Public Function NetworkVolumeBonusCalculateNetworkDetailsList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NetworkVolumeBonusCalculateNetworkDetailsList
        Return MyBase.Channel.NetworkVolumeBonusCalculateNetworkDetailsList(Year, month, strDealerCode)
    End Function
    
    Public Function NetworkVolumeBonusCalculateNetworkDetailsListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NetworkVolumeBonusCalculateNetworkDetailsListAsync
        Return MyBase.Channel.NetworkVolumeBonusCalculateNetworkDetailsListAsync(Year, month, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Base form of the dealer calculation list, taking only Year, month and dealer code. The
    ''' criteria form is VolumeBonusCaculateDealerList1.
    ''' </summary>
    Public Function VolumeBonusCaculateDealerList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateDealerList
        Return MyBase.Channel.VolumeBonusCaculateDealerList(Year, month, strDealerCode)
    End Function
    
    Public Function VolumeBonusCaculateDealerListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateDealerListAsync
        Return MyBase.Channel.VolumeBonusCaculateDealerListAsync(Year, month, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level form of the criteria-based dealer list, taking and returning the wrapper
    ''' types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VolumeBonusCaculateDealerList1(ByVal request As EmailReaderService.ws.VolumeBonusDealerlistwithcriteria) As EmailReaderService.ws.VolumeBonusDealerlistwithcriteria1 Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateDealerList1
        Return MyBase.Channel.VolumeBonusCaculateDealerList1(request)
    End Function
    
    ''' <summary>
    ''' Adds dealer category, dealer IDs, account manager and network IDs to the Year, month and
    ''' dealer code of VolumeBonusCaculateDealerList. DealerIDs and NetworkIDs are single strings
    ''' rather than arrays, and they are sent without parsing or validation.
    ''' </summary>
    Public Function VolumeBonusCaculateDealerList1(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.VolumeBonusDealerlistwithcriteria = New EmailReaderService.ws.VolumeBonusDealerlistwithcriteria()
        inValue.Year = Year
        inValue.month = month
        inValue.strDealerCode = strDealerCode
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.AccountManagerID = AccountManagerID
        inValue.NetworkIDs = NetworkIDs
        ' Only VolumeBonusDealerlistwithcriteriaResult is read from the response, and it is
        ' returned as the DataSet.
        Dim retVal As EmailReaderService.ws.VolumeBonusDealerlistwithcriteria1 = CType(Me,EmailReaderService.ws.wsMainSoap).VolumeBonusCaculateDealerList1(inValue)
        Return retVal.VolumeBonusDealerlistwithcriteriaResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VolumeBonusCaculateDealerList1Async(ByVal request As EmailReaderService.ws.VolumeBonusDealerlistwithcriteria) As System.Threading.Tasks.Task(Of EmailReaderService.ws.VolumeBonusDealerlistwithcriteria1) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateDealerList1Async
        Return MyBase.Channel.VolumeBonusCaculateDealerList1Async(request)
    End Function
    
    ''' <summary>
    ''' Fills the same seven fields as the blocking flat overload but returns the wrapper Task. The
    ''' caller must unwrap VolumeBonusDealerlistwithcriteriaResult after awaiting.
    ''' </summary>
    Public Function VolumeBonusCaculateDealerList1Async(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.VolumeBonusDealerlistwithcriteria1)
        Dim inValue As EmailReaderService.ws.VolumeBonusDealerlistwithcriteria = New EmailReaderService.ws.VolumeBonusDealerlistwithcriteria()
        inValue.Year = Year
        inValue.month = month
        inValue.strDealerCode = strDealerCode
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.AccountManagerID = AccountManagerID
        inValue.NetworkIDs = NetworkIDs
        Return CType(Me,EmailReaderService.ws.wsMainSoap).VolumeBonusCaculateDealerList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level form of the detailed dealer list. Its request type is
    ''' VolumeBonusDealerDetailslistwithcriteria, which differs from the one used for the dealer
    ''' list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VolumeBonusCaculateDealerDetailList(ByVal request As EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria) As EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria1 Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateDealerDetailList
        Return MyBase.Channel.VolumeBonusCaculateDealerDetailList(request)
    End Function
    
    ''' <summary>
    ''' Takes the same seven parameters, in the same order, as VolumeBonusCaculateDealerList1, but
    ''' fills a VolumeBonusDealerDetailslistwithcriteria request and so reaches the detail
    ''' operation.
    ''' </summary>
    Public Function VolumeBonusCaculateDealerDetailList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria = New EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria()
        inValue.Year = Year
        inValue.month = month
        inValue.strDealerCode = strDealerCode
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.AccountManagerID = AccountManagerID
        inValue.NetworkIDs = NetworkIDs
        ' The interface cast routes the call to the member that Implements
        ' VolumeBonusCaculateDealerDetailList. The DataSet returned is the response's
        ' VolumeBonusDealerDetailslistwithcriteriaResult.
        Dim retVal As EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria1 = CType(Me,EmailReaderService.ws.wsMainSoap).VolumeBonusCaculateDealerDetailList(inValue)
        Return retVal.VolumeBonusDealerDetailslistwithcriteriaResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VolumeBonusCaculateDealerDetailListAsync(ByVal request As EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria) As System.Threading.Tasks.Task(Of EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria1) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateDealerDetailListAsync
        Return MyBase.Channel.VolumeBonusCaculateDealerDetailListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form. Like the other flat Async overloads here, it returns the wrapper Task
    ''' rather than the DataSet.
    ''' </summary>
    Public Function VolumeBonusCaculateDealerDetailListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria1)
        Dim inValue As EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria = New EmailReaderService.ws.VolumeBonusDealerDetailslistwithcriteria()
        inValue.Year = Year
        inValue.month = month
        inValue.strDealerCode = strDealerCode
        inValue.DealerCategoryID = DealerCategoryID
        inValue.DealerIDs = DealerIDs
        inValue.AccountManagerID = AccountManagerID
        inValue.NetworkIDs = NetworkIDs
        Return CType(Me,EmailReaderService.ws.wsMainSoap).VolumeBonusCaculateDealerDetailListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Returns Object rather than a DataSet. With Option Strict on, the caller must convert the
    ''' result explicitly, for example with TryCast, after checking its runtime type.
    ''' </summary>
    Public Function VolumeBonusCaculate(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculate
        Return MyBase.Channel.VolumeBonusCaculate(ds, Year, month, strDealerCode)
    End Function
    
    Public Function VolumeBonusCaculateAsync(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateAsync
        Return MyBase.Channel.VolumeBonusCaculateAsync(ds, Year, month, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level form of the criteria-based calculation, hidden from code completion.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VolumeBonusCaculate1(ByVal request As EmailReaderService.ws.VolumeBonuscalculatewithcriteria) As EmailReaderService.ws.VolumeBonuscalculatewithcriteria1 Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculate1
        Return MyBase.Channel.VolumeBonusCaculate1(request)
    End Function
    
    ''' <summary>
    ''' Extends VolumeBonusCaculate with a NetworkIDs string. The result is still Object, read from
    ''' VolumeBonuscalculatewithcriteriaResult, so the same explicit conversion is needed.
    ''' </summary>
    Public Function VolumeBonusCaculate1(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal NetworkIDs As String) As Object
        Dim inValue As EmailReaderService.ws.VolumeBonuscalculatewithcriteria = New EmailReaderService.ws.VolumeBonuscalculatewithcriteria()
        inValue.ds = ds
        inValue.Year = Year
        inValue.month = month
        inValue.strDealerCode = strDealerCode
        inValue.NetworkIDs = NetworkIDs
        Dim retVal As EmailReaderService.ws.VolumeBonuscalculatewithcriteria1 = CType(Me,EmailReaderService.ws.wsMainSoap).VolumeBonusCaculate1(inValue)
        Return retVal.VolumeBonuscalculatewithcriteriaResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function VolumeBonusCaculate1Async(ByVal request As EmailReaderService.ws.VolumeBonuscalculatewithcriteria) As System.Threading.Tasks.Task(Of EmailReaderService.ws.VolumeBonuscalculatewithcriteria1) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculate1Async
        Return MyBase.Channel.VolumeBonusCaculate1Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same five-field request as the blocking flat overload and returns the Task of the
    ''' wrapper response.
    ''' </summary>
    Public Function VolumeBonusCaculate1Async(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal NetworkIDs As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.VolumeBonuscalculatewithcriteria1)
        Dim inValue As EmailReaderService.ws.VolumeBonuscalculatewithcriteria = New EmailReaderService.ws.VolumeBonuscalculatewithcriteria()
        inValue.ds = ds
        inValue.Year = Year
        inValue.month = month
        inValue.strDealerCode = strDealerCode
        inValue.NetworkIDs = NetworkIDs
        Return CType(Me,EmailReaderService.ws.wsMainSoap).VolumeBonusCaculate1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes the same four arguments as VolumeBonusCaculate, but returns a typed DataSet instead of
    ''' Object.
    ''' </summary>
    Public Function VolumeBonusCaculateNetwork(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateNetwork
        Return MyBase.Channel.VolumeBonusCaculateNetwork(ds, Year, month, strDealerCode)
    End Function
    
    Public Function VolumeBonusCaculateNetworkAsync(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusCaculateNetworkAsync
        Return MyBase.Channel.VolumeBonusCaculateNetworkAsync(ds, Year, month, strDealerCode)
    End Function
    
    ''' <summary>
    ''' VolumeBonusGroupID precedes SupplierID. Both are Integer, so their order is not checked by
    ''' the compiler.
    ''' </summary>
    Public Function VolumeBonusGroupList(ByVal VolumeBonusGroupID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupList
        Return MyBase.Channel.VolumeBonusGroupList(VolumeBonusGroupID, SupplierID, strDealerCode)
    End Function
    
    Public Function VolumeBonusGroupListAsync(ByVal VolumeBonusGroupID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupListAsync
        Return MyBase.Channel.VolumeBonusGroupListAsync(VolumeBonusGroupID, SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The detail, connection type, business type and product category lists each take only the
    ''' group ID and dealer code. Each is a separate service call, so loading all four for one group
    ''' takes four round trips.
    ''' </summary>
    Public Function VolumeBonusGroupDetailList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupDetailList
        Return MyBase.Channel.VolumeBonusGroupDetailList(VolumeBonusGroupID, strDealerCode)
    End Function
    
    Public Function VolumeBonusGroupDetailListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupDetailListAsync
        Return MyBase.Channel.VolumeBonusGroupDetailListAsync(VolumeBonusGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Connection types for one volume bonus group. It is independent of the other group lists and
    ''' can be called in any order.
    ''' </summary>
    Public Function VolumeBonusGroupConnectionTypeList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupConnectionTypeList
        Return MyBase.Channel.VolumeBonusGroupConnectionTypeList(VolumeBonusGroupID, strDealerCode)
    End Function
    
    Public Function VolumeBonusGroupConnectionTypeListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupConnectionTypeListAsync
        Return MyBase.Channel.VolumeBonusGroupConnectionTypeListAsync(VolumeBonusGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Business types for one volume bonus group, returned as a DataSet.
    ''' </summary>
    Public Function VolumeBonusGroupBusinessTypeList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupBusinessTypeList
        Return MyBase.Channel.VolumeBonusGroupBusinessTypeList(VolumeBonusGroupID, strDealerCode)
    End Function
    
    Public Function VolumeBonusGroupBusinessTypeListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupBusinessTypeListAsync
        Return MyBase.Channel.VolumeBonusGroupBusinessTypeListAsync(VolumeBonusGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Product categories for one volume bonus group, with the same two arguments as the other
    ''' group lists.
    ''' </summary>
    Public Function VolumeBonusGroupProductCategoryList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupProductCategoryList
        Return MyBase.Channel.VolumeBonusGroupProductCategoryList(VolumeBonusGroupID, strDealerCode)
    End Function
    
    Public Function VolumeBonusGroupProductCategoryListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupProductCategoryListAsync
        Return MyBase.Channel.VolumeBonusGroupProductCategoryListAsync(VolumeBonusGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the only DataSet-returning save here that takes an ID alongside dsChanges. Nothing
    ''' here checks that VolumeBonusGroupID matches the rows in the DataSet.
    ''' </summary>
    Public Function VolumeBonusGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupSave
        Return MyBase.Channel.VolumeBonusGroupSave(dsChanges, VolumeBonusGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same three arguments, in the same order, as VolumeBonusGroupSave. The
    ''' Task yields the DataSet returned by the service.
    ''' </summary>
    Public Function VolumeBonusGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.VolumeBonusGroupSaveAsync
        Return MyBase.Channel.VolumeBonusGroupSaveAsync(dsChanges, VolumeBonusGroupID, strDealerCode)
    End Function
End Class
