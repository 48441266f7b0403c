' Client-side proxy that satisfies the wsMainSoap contract by passing every argument, unchanged
' and in the same order, to the WCF channel that ClientBase exposes as Channel, and returning
' whatever that channel returns. Each operation has a blocking form, which waits for the reply,
' and an Async form, which returns the channel's Task without awaiting it, so the caller decides
' when to observe the result or a fault. No fields or local state are kept. The only shared state
' is the base class's single channel, so a channel that has faulted or closed affects every method
' alike. Option Strict On makes argument types exact at each call site, which matters because many
' operations take several Integer or String parameters that only their order tells apart.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' The Async form returns the Task produced by the channel instead of awaiting it. The method
    ''' is therefore not marked Async, builds no state machine, and leaves the caller to read the
    ''' DataSet or the failure when it awaits.
    ''' </summary>
    Public Function ListConnectionDefinitionForSychronisingIDAsync(ByVal iSychronisingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionForSychronisingIDAsync
        ' Both arguments pass through untouched. An iSychronisingID of 0 or a negative value is
        ' not rejected here and reaches the service exactly as given.
        Return MyBase.Channel.ListConnectionDefinitionForSychronisingIDAsync(iSychronisingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' In the blocking variant, the calling thread waits on the channel until a DataSet reply
    ''' arrives or the call fails. Calling it from a thread that must stay responsive stalls that
    ''' thread for the whole round trip.
    ''' </summary>
    Public Function ListConnectionDefinitionForGlobalID(ByVal iCalritroGlobalID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionForGlobalID
        ' Nothing here catches exceptions, so communication errors, binding timeouts and SOAP
        ' faults all propagate from this line straight to the caller.
        Return MyBase.Channel.ListConnectionDefinitionForGlobalID(iCalritroGlobalID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same arguments as the blocking ListConnectionDefinitionForGlobalID. Moving a
    ''' caller between the two changes only whether it receives a DataSet or a Task(Of DataSet), not
    ''' what is sent.
    ''' </summary>
    Public Function ListConnectionDefinitionForGlobalIDAsync(ByVal iCalritroGlobalID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionForGlobalIDAsync
        Return MyBase.Channel.ListConnectionDefinitionForGlobalIDAsync(iCalritroGlobalID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Implements clause, not the method name, binds this method to the contract member.
    ''' Renaming the method keeps the link, but any change to a parameter or return type must be
    ''' mirrored on wsMainSoap or the class no longer compiles.
    ''' </summary>
    Public Function ConnectioDefinitionList(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionList
        ' MyBase.Channel is the single inner channel owned by ClientBase, and every operation in
        ' this class goes through it. Once that channel has faulted, calls here keep failing until
        ' a new client instance is created.
        Return MyBase.Channel.ConnectioDefinitionList(iConnectionDefinition, strDealerCode)
    End Function
    
    Public Function ConnectioDefinitionListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionListAsync
        Return MyBase.Channel.ConnectioDefinitionListAsync(iConnectionDefinition, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same (Integer, String) shape as ConnectioDefinitionList. The compiler cannot catch a
    ''' call aimed at the wrong one of these list operations, because only the method name
    ''' distinguishes them.
    ''' </summary>
    Public Function ConnectioDefinitionAttributeList(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionAttributeList
        Return MyBase.Channel.ConnectioDefinitionAttributeList(iConnectionDefinition, strDealerCode)
    End Function
    
    Public Function ConnectioDefinitionAttributeListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionAttributeListAsync
        Return MyBase.Channel.ConnectioDefinitionAttributeListAsync(iConnectionDefinition, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet reference from the channel without inspecting its tables or checking it
    ''' for Nothing. Callers must handle an empty or absent result themselves.
    ''' </summary>
    Public Function ConnectioDefinitionCommisionList(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionCommisionList
        Return MyBase.Channel.ConnectioDefinitionCommisionList(iConnectionDefinition, strDealerCode)
    End Function
    
    Public Function ConnectioDefinitionCommisionListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionCommisionListAsync
        Return MyBase.Channel.ConnectioDefinitionCommisionListAsync(iConnectionDefinition, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same parameters as ConnectioDefinitionList. The only difference is which contract
    ''' operation is invoked, so any extra data in the reply comes from the service, not from this
    ''' code.
    ''' </summary>
    Public Function ConnectioDefinitionListWithLookUpData(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionListWithLookUpData
        Return MyBase.Channel.ConnectioDefinitionListWithLookUpData(iConnectionDefinition, strDealerCode)
    End Function
    
    Public Function ConnectioDefinitionListWithLookUpDataAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectioDefinitionListWithLookUpDataAsync
        Return MyBase.Channel.ConnectioDefinitionListWithLookUpDataAsync(iConnectionDefinition, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges goes to the channel exactly as the caller built it. This code does not call
    ''' GetChanges or AcceptChanges, so the caller decides whether unchanged rows are sent and must
    ''' reset row states locally itself if needed.
    ''' </summary>
    Public Function ConnectionDefinitionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionSave
        Return MyBase.Channel.ConnectionDefinitionSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionSaveAsync
        Return MyBase.Channel.ConnectionDefinitionSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This delete returns Boolean, while the component and service-provider deletes below return
    ''' DataSet. Code that treats deletes uniformly has to branch on this difference.
    ''' </summary>
    Public Function ConnectionDefinitionDelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionDelete
        Return MyBase.Channel.ConnectionDefinitionDelete(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Boolean outcome exists only once the returned Task(Of Boolean) completes. Reading Result
    ''' on a thread that the channel's completion needs would block, so awaiting is the usual way to
    ''' consume it.
    ''' </summary>
    Public Function ConnectionDefinitionDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionDeleteAsync
        Return MyBase.Channel.ConnectionDefinitionDeleteAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Argument order is DataSet, then the Integer id, then the dealer code.
    ''' ConnectionDefinitionServiceProviderCommissionSave below puts the Integer first, so a call
    ''' copied between them fails to compile because a DataSet has no conversion to Integer.
    ''' </summary>
    Public Function ConnectionDefinitionCommissionSave(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionCommissionSave
        Return MyBase.Channel.ConnectionDefinitionCommissionSave(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionCommissionSaveAsync
        Return MyBase.Channel.ConnectionDefinitionCommissionSaveAsync(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by a component id, whereas ConnectionDefinitionComponetList below is keyed by a
    ''' definition id. Both are plain Integer, so passing the wrong kind of id compiles and is sent
    ''' unchanged.
    ''' </summary>
    Public Function ListConnectionDefinitionComponentForComponentID(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionComponentForComponentID
        Return MyBase.Channel.ListConnectionDefinitionComponentForComponentID(iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    Public Function ListConnectionDefinitionComponentForComponentIDAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListConnectionDefinitionComponentForComponentIDAsync
        Return MyBase.Channel.ListConnectionDefinitionComponentForComponentIDAsync(iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The only value sent besides the dealer code is iConnectionDefinitionID. Any filtering of the
    ''' component rows happens in the service, not here.
    ''' </summary>
    Public Function ConnectionDefinitionComponetList(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponetList
        Return MyBase.Channel.ConnectionDefinitionComponetList(iConnectionDefinitionID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponetListAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponetListAsync
        Return MyBase.Channel.ConnectionDefinitionComponetListAsync(iConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a component id like ListConnectionDefinitionComponentForComponentID. The two calls
    ''' have interchangeable signatures, so only the method chosen decides which operation runs.
    ''' </summary>
    Public Function ConnectionDefinitionComponetProductClassList(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponetProductClassList
        Return MyBase.Channel.ConnectionDefinitionComponetProductClassList(iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponetProductClassListAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponetProductClassListAsync
        Return MyBase.Channel.ConnectionDefinitionComponetProductClassListAsync(iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Also takes a component id. As with the other list calls, the result is returned without a
    ''' Nothing check.
    ''' </summary>
    Public Function ConnectionDefinitionComponentCommissionList(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentCommissionList
        Return MyBase.Channel.ConnectionDefinitionComponentCommissionList(iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponentCommissionListAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentCommissionListAsync
        Return MyBase.Channel.ConnectionDefinitionComponentCommissionListAsync(iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Uses the same (DataSet, Integer, String) order as ConnectionDefinitionCommissionSave, with a
    ''' component id in place of the definition id.
    ''' </summary>
    Public Function ConnectionDefinitionComponentCommissionSave(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentCommissionSave
        Return MyBase.Channel.ConnectionDefinitionComponentCommissionSave(dsChanges, iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponentCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentCommissionSaveAsync
        Return MyBase.Channel.ConnectionDefinitionComponentCommissionSaveAsync(dsChanges, iConnectionDefinitionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter is iConnectionDefinition, matching the ConnectioDefinition list calls above,
    ''' rather than a component id.
    ''' </summary>
    Public Function ConnectionDefinitionComponentListWithLookup(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentListWithLookup
        Return MyBase.Channel.ConnectionDefinitionComponentListWithLookup(iConnectionDefinition, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponentListWithLookupAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentListWithLookupAsync
        Return MyBase.Channel.ConnectionDefinitionComponentListWithLookupAsync(iConnectionDefinition, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter here has no prefix. VB named arguments use these names, so a call written with
    ''' ConnectiondefinitionComponentID:=7 depends on this exact name. Renaming the parameter would
    ''' break such calls even though the contract binding stays intact.
    ''' </summary>
    Public Function ConnectiondefinitionComponentAndLinkTablesSave(ByVal dsChanges As System.Data.DataSet, ByVal ConnectiondefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectiondefinitionComponentAndLinkTablesSave
        Return MyBase.Channel.ConnectiondefinitionComponentAndLinkTablesSave(dsChanges, ConnectiondefinitionComponentID, strDealerCode)
    End Function
    
    Public Function ConnectiondefinitionComponentAndLinkTablesSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ConnectiondefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectiondefinitionComponentAndLinkTablesSaveAsync
        Return MyBase.Channel.ConnectiondefinitionComponentAndLinkTablesSaveAsync(dsChanges, ConnectiondefinitionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the AndLinkTables save above, no separate id is passed. dsChanges and the dealer code
    ''' are the only values sent.
    ''' </summary>
    Public Function ConnectiondefinitionComponentSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectiondefinitionComponentSave
        Return MyBase.Channel.ConnectiondefinitionComponentSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ConnectiondefinitionComponentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectiondefinitionComponentSaveAsync
        Return MyBase.Channel.ConnectiondefinitionComponentSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Although this is a delete, it returns a DataSet rather than the Boolean of
    ''' ConnectionDefinitionDelete. Callers must not assume one result type for all deletes.
    ''' </summary>
    Public Function ConnectionDefinitionComponentDelete(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentDelete
        Return MyBase.Channel.ConnectionDefinitionComponentDelete(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponentDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentDeleteAsync
        Return MyBase.Channel.ConnectionDefinitionComponentDeleteAsync(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter name iConnecionDefinitionID only matters to callers that use named arguments.
    ''' Positionally it is the first Integer, as in the neighbouring calls.
    ''' </summary>
    Public Function ConnectionDefinitionServiceProviderList(ByVal iConnecionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderList
        Return MyBase.Channel.ConnectionDefinitionServiceProviderList(iConnecionDefinitionID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionServiceProviderListAsync(ByVal iConnecionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderListAsync
        Return MyBase.Channel.ConnectionDefinitionServiceProviderListAsync(iConnecionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same signature as ConnectionDefinitionServiceProviderList, so switching between the
    ''' plain and LookUpData variants needs no argument changes.
    ''' </summary>
    Public Function ConnectionDefinitionServiceProviderListWithLookUpData(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderListWithLookUpData
        Return MyBase.Channel.ConnectionDefinitionServiceProviderListWithLookUpData(iConnectionDefinitionID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionServiceProviderListWithLookUpDataAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderListWithLookUpDataAsync
        Return MyBase.Channel.ConnectionDefinitionServiceProviderListWithLookUpDataAsync(iConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Follows the (DataSet, Integer, String) order of the other three-argument saves. The Integer
    ''' is forwarded as given, with no check that it matches rows inside dsChanges.
    ''' </summary>
    Public Function ConnectionDefinitionServiceProviderSave(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderSave
        Return MyBase.Channel.ConnectionDefinitionServiceProviderSave(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionServiceProviderSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderSaveAsync
        Return MyBase.Channel.ConnectionDefinitionServiceProviderSaveAsync(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same arguments as the service-provider save and, like
    ''' ConnectionDefinitionComponentDelete, returns a DataSet.
    ''' </summary>
    Public Function ConnectionDefinitionServiceProviderDelete(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderDelete
        Return MyBase.Channel.ConnectionDefinitionServiceProviderDelete(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionServiceProviderDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderDeleteAsync
        Return MyBase.Channel.ConnectionDefinitionServiceProviderDeleteAsync(dsChanges, iConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by a service-provider record id, not a connection-definition id. Both are Integer, so
    ''' the compiler cannot flag a mix-up.
    ''' </summary>
    Public Function ConnectionDefinitionServiceProviderCommissionList(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderCommissionList
        Return MyBase.Channel.ConnectionDefinitionServiceProviderCommissionList(iConnectionDefinitionServiceProviderID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionServiceProviderCommissionListAsync(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderCommissionListAsync
        Return MyBase.Channel.ConnectionDefinitionServiceProviderCommissionListAsync(iConnectionDefinitionServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Integer id comes before the DataSet here. Writing
    ''' ConnectionDefinitionServiceProviderCommissionSave(ds, 5, code) in the style of the other
    ''' saves is rejected at compile time, because neither argument converts to the other's type.
    ''' </summary>
    Public Function ConnectionDefinitionServiceProviderCommissionSave(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderCommissionSave
        Return MyBase.Channel.ConnectionDefinitionServiceProviderCommissionSave(iConnectionDefinitionServiceProviderID, dsChanges, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionServiceProviderCommissionSaveAsync(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionServiceProviderCommissionSaveAsync
        Return MyBase.Channel.ConnectionDefinitionServiceProviderCommissionSaveAsync(iConnectionDefinitionServiceProviderID, dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter name starts with a lowercase i. VB identifiers are case-insensitive, so a
    ''' named argument spelled IConnectionDefinitionComponentID:= still matches.
    ''' </summary>
    Public Function ConnectionDefinitionComponentServiceProviderCommissionList(ByVal iconnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentServiceProviderCommissionList
        Return MyBase.Channel.ConnectionDefinitionComponentServiceProviderCommissionList(iconnectionDefinitionComponentID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponentServiceProviderCommissionListAsync(ByVal iconnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentServiceProviderCommissionListAsync
        Return MyBase.Channel.ConnectionDefinitionComponentServiceProviderCommissionListAsync(iconnectionDefinitionComponentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two adjacent Integer ids precede the dealer code. Swapping them compiles and sends the
    ''' swapped values, so call sites should pass them in declared order or by name.
    ''' </summary>
    Public Function ConnectionDefinitionComponentValidateProductType(ByVal iConnectionDefinitionID As Integer, ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentValidateProductType
        Return MyBase.Channel.ConnectionDefinitionComponentValidateProductType(iConnectionDefinitionID, iProductTypeID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionComponentValidateProductTypeAsync(ByVal iConnectionDefinitionID As Integer, ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionComponentValidateProductTypeAsync
        Return MyBase.Channel.ConnectionDefinitionComponentValidateProductTypeAsync(iConnectionDefinitionID, iProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same (Integer, Integer, String) shape and Boolean result as
    ''' ConnectionDefinitionComponentValidateProductType. Nothing in the arguments separates the two
    ''' validations.
    ''' </summary>
    Public Function ConnectionDefinitionValidateServiceProvider(ByVal iConnectionDefinitionID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionValidateServiceProvider
        Return MyBase.Channel.ConnectionDefinitionValidateServiceProvider(iConnectionDefinitionID, iServiceProviderID, strDealerCode)
    End Function
    
    Public Function ConnectionDefinitionValidateServiceProviderAsync(ByVal iConnectionDefinitionID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionValidateServiceProviderAsync
        Return MyBase.Channel.ConnectionDefinitionValidateServiceProviderAsync(iConnectionDefinitionID, iServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Five Integers precede the dealer code, and bPrepay is an Integer despite its prefix. Under
    ''' Option Strict On a Boolean flag needs explicit conversion, and CInt(True) yields -1, not 1.
    ''' If the service expects 1, convert with If(flag, 1, 0).
    ''' </summary>
    Public Function ConnectionDefinitionValidateType(ByVal iCountryID As Integer, ByVal iNetworkID As Integer, ByVal iConnectionTypeID As Integer, ByVal iServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionValidateType
        ' The result is an Integer, not a Boolean. Assigning it to a Boolean under Option Strict
        ' needs CBool, which maps 0 to False and any other value, such as -1 or 3, to True.
        Return MyBase.Channel.ConnectionDefinitionValidateType(iCountryID, iNetworkID, iConnectionTypeID, iServiceProviderID, bPrepay, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of Integer), so the same care over interpreting the number applies once the
    ''' Task completes.
    ''' </summary>
    Public Function ConnectionDefinitionValidateTypeAsync(ByVal iCountryID As Integer, ByVal iNetworkID As Integer, ByVal iConnectionTypeID As Integer, ByVal iServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionValidateTypeAsync
        Return MyBase.Channel.ConnectionDefinitionValidateTypeAsync(iCountryID, iNetworkID, iConnectionTypeID, iServiceProviderID, bPrepay, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iID and iCustomerType are both Integer, and only their order separates them. SourceList(4,
    ''' 1, code) sends 4 as iID and 1 as iCustomerType.
    ''' </summary>
    Public Function SourceList(ByVal iID As Integer, ByVal iCustomerType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SourceList
        Return MyBase.Channel.SourceList(iID, iCustomerType, strDealerCode)
    End Function
    
    Public Function SourceListAsync(ByVal iID As Integer, ByVal iCustomerType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SourceListAsync
        Return MyBase.Channel.SourceListAsync(iID, iCustomerType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is forwarded whole, without a check for Nothing or for pending changes.
    ''' </summary>
    Public Function SourceUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SourceUpdate
        Return MyBase.Channel.SourceUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function SourceUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SourceUpdateAsync
        Return MyBase.Channel.SourceUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' An iID of 0 gets no special handling here. Whatever 0 means for this list is decided
    ''' entirely by the service.
    ''' </summary>
    Public Function MaritalStatusList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MaritalStatusList
        Return MyBase.Channel.MaritalStatusList(iID, strDealerCode)
    End Function
    
    Public Function MaritalStatusListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MaritalStatusListAsync
        Return MyBase.Channel.MaritalStatusListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the only value sent. A Nothing or empty dealer code is not checked here
    ''' and reaches the channel as given.
    ''' </summary>
    Public Function ReportFormatList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReportFormatList
        Return MyBase.Channel.ReportFormatList(strDealerCode)
    End Function
    
    Public Function ReportFormatListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReportFormatListAsync
        Return MyBase.Channel.ReportFormatListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same (Integer, String) shape as the other single-id lookups around it.
    ''' </summary>
    Public Function EmployeementStatusList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeementStatusList
        Return MyBase.Channel.EmployeementStatusList(iID, strDealerCode)
    End Function
    
    Public Function EmployeementStatusListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeementStatusListAsync
        Return MyBase.Channel.EmployeementStatusListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same single-id shape. The returned DataSet is handed back untouched.
    ''' </summary>
    Public Function BankList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BankList
        Return MyBase.Channel.BankList(iID, strDealerCode)
    End Function
    
    Public Function BankListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BankListAsync
        Return MyBase.Channel.BankListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter is named AttributeCategoryID without a type prefix, which matters only to
    ''' callers using named arguments.
    ''' </summary>
    Public Function AttributeCategoryList(ByVal AttributeCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AttributeCategoryList
        Return MyBase.Channel.AttributeCategoryList(AttributeCategoryID, strDealerCode)
    End Function
    
    Public Function AttributeCategoryListAsync(ByVal AttributeCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AttributeCategoryListAsync
        Return MyBase.Channel.AttributeCategoryListAsync(AttributeCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The DataSet parameter is called ds rather than dsChanges. Only the name differs, and the
    ''' whole DataSet is still forwarded.
    ''' </summary>
    Public Function AttributeCategorySave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AttributeCategorySave
        Return MyBase.Channel.AttributeCategorySave(ds, strDealerCode)
    End Function
    
    Public Function AttributeCategorySaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AttributeCategorySaveAsync
        Return MyBase.Channel.AttributeCategorySaveAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Mirrors AttributeCategoryList with an attribute id in place of a category id.
    ''' </summary>
    Public Function AttributeList(ByVal AttributeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AttributeList
        Return MyBase.Channel.AttributeList(AttributeID, strDealerCode)
    End Function
    
    Public Function AttributeListAsync(ByVal AttributeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AttributeListAsync
        Return MyBase.Channel.AttributeListAsync(AttributeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Pairs with AttributeList in the same way AttributeCategorySave pairs with
    ''' AttributeCategoryList.
    ''' </summary>
    Public Function AttributeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AttributeSave
        Return MyBase.Channel.AttributeSave(ds, strDealerCode)
    End Function
    
    Public Function AttributeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AttributeSaveAsync
        Return MyBase.Channel.AttributeSaveAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes an object type id and then an owner id, the same order as OwnerAddressByObjectTypeList
    ''' below. Both are Integer, so swapping them goes unnoticed by the compiler.
    ''' </summary>
    Public Function DefaultAddressList(ByVal iObjectTypeID As Integer, ByVal iOwnerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DefaultAddressList
        Return MyBase.Channel.DefaultAddressList(iObjectTypeID, iOwnerID, strDealerCode)
    End Function
    
    Public Function DefaultAddressListAsync(ByVal iObjectTypeID As Integer, ByVal iOwnerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DefaultAddressListAsync
        Return MyBase.Channel.DefaultAddressListAsync(iObjectTypeID, iOwnerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same signature as ViewDeliverAddressLength below, with one SupplierID and the dealer
    ''' code. Only the chosen method tells the two apart.
    ''' </summary>
    Public Function DeliverAddressLengthList(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeliverAddressLengthList
        Return MyBase.Channel.DeliverAddressLengthList(SupplierID, strDealerCode)
    End Function
    
    Public Function DeliverAddressLengthListAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeliverAddressLengthListAsync
        Return MyBase.Channel.DeliverAddressLengthListAsync(SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The DataSet is forwarded with no supplier id alongside it. The dealer code is the only other
    ''' value sent.
    ''' </summary>
    Public Function DeliveryAddressLengthSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DeliveryAddressLengthSave
        Return MyBase.Channel.DeliveryAddressLengthSave(dsChanges, strDealerCode)
    End Function
    
    Public Function DeliveryAddressLengthSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DeliveryAddressLengthSaveAsync
        Return MyBase.Channel.DeliveryAddressLengthSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Identical in arguments and return type to DeliverAddressLengthList, differing only in the
    ''' contract operation it reaches.
    ''' </summary>
    Public Function ViewDeliverAddressLength(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ViewDeliverAddressLength
        Return MyBase.Channel.ViewDeliverAddressLength(SupplierID, strDealerCode)
    End Function
    
    Public Function ViewDeliverAddressLengthAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ViewDeliverAddressLengthAsync
        Return MyBase.Channel.ViewDeliverAddressLengthAsync(SupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by SaleOrderID. The id is forwarded without a range check.
    ''' </summary>
    Public Function GetSaleOrderDeliveryAddress(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetSaleOrderDeliveryAddress
        Return MyBase.Channel.GetSaleOrderDeliveryAddress(SaleOrderID, strDealerCode)
    End Function
    
    Public Function GetSaleOrderDeliveryAddressAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetSaleOrderDeliveryAddressAsync
        Return MyBase.Channel.GetSaleOrderDeliveryAddressAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a single AddressID. The address operations that follow add an object type as a first
    ''' argument.
    ''' </summary>
    Public Function AddressList(ByVal AddressID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AddressList
        Return MyBase.Channel.AddressList(AddressID, strDealerCode)
    End Function
    
    Public Function AddressListAsync(ByVal AddressID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AddressListAsync
        Return MyBase.Channel.AddressListAsync(AddressID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The second Integer here is an address id, whereas in OwnerAddressByObjectTypeList it is an
    ''' owner id. The types are identical, so passing the wrong id compiles.
    ''' </summary>
    Public Function AddressByObjectTypeList(ByVal ObjectTypeID As Integer, ByVal AddressID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AddressByObjectTypeList
        Return MyBase.Channel.AddressByObjectTypeList(ObjectTypeID, AddressID, strDealerCode)
    End Function
    
    Public Function AddressByObjectTypeListAsync(ByVal ObjectTypeID As Integer, ByVal AddressID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AddressByObjectTypeListAsync
        Return MyBase.Channel.AddressByObjectTypeListAsync(ObjectTypeID, AddressID, strDealerCode)
    End Function
    
    Public Function OwnerAddressByObjectTypeList(ByVal ObjectTypeID As Integer, ByVal OwnerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.OwnerAddressByObjectTypeList
        Return MyBase.Channel.OwnerAddressByObjectTypeList(ObjectTypeID, OwnerID, strDealerCode)
    End Function
    
    Public Function OwnerAddressByObjectTypeListAsync(ByVal ObjectTypeID As Integer, ByVal OwnerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.OwnerAddressByObjectTypeListAsync
        Return MyBase.Channel.OwnerAddressByObjectTypeListAsync(ObjectTypeID, OwnerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ObjectType is a String here, while the list operations take ObjectTypeID as an Integer.
    ''' Option Strict On blocks passing an Integer implicitly, so the caller must convert explicitly
    ''' and choose the text form.
    ''' </summary>
    Public Function AddressSave(ByVal ds As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AddressSave
        Return MyBase.Channel.AddressSave(ds, ObjectType, strDealerCode)
    End Function
    
    Public Function AddressSaveAsync(ByVal ds As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AddressSaveAsync
        Return MyBase.Channel.AddressSaveAsync(ds, ObjectType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the dealer code is sent. Any filtering suggested by the operation's name is done by the
    ''' service, not here.
    ''' </summary>
    Public Function ActiveServiceProviderList_AllowDirectAccessisFalse(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ActiveServiceProviderList_AllowDirectAccessisFalse
        Return MyBase.Channel.ActiveServiceProviderList_AllowDirectAccessisFalse(strDealerCode)
    End Function
    
    Public Function ActiveServiceProviderList_AllowDirectAccessisFalseAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ActiveServiceProviderList_AllowDirectAccessisFalseAsync
        Return MyBase.Channel.ActiveServiceProviderList_AllowDirectAccessisFalseAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Active is a Boolean here, unlike the Integer bActive of SupplierSearch.
    ''' SupplierForSynchronizing(True, 2, "X", "Y") sends "X" as SearchingDealerCode and "Y" as
    ''' strDealerCode. Swapping the two strings compiles and silently changes the request.
    ''' </summary>
    Public Function SupplierForSynchronizing(ByVal Active As Boolean, ByVal SupplierTypeID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierForSynchronizing
        Return MyBase.Channel.SupplierForSynchronizing(Active, SupplierTypeID, SearchingDealerCode, strDealerCode)
    End Function
    
    Public Function SupplierForSynchronizingAsync(ByVal Active As Boolean, ByVal SupplierTypeID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierForSynchronizingAsync
        Return MyBase.Channel.SupplierForSynchronizingAsync(Active, SupplierTypeID, SearchingDealerCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same single-id shape as SupplierListForSetUp and SupplierTypeList. The operation
    ''' invoked is the only difference.
    ''' </summary>
    Public Function SupplierList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierList
        Return MyBase.Channel.SupplierList(iID, strDealerCode)
    End Function
    
    Public Function SupplierListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierListAsync
        Return MyBase.Channel.SupplierListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The id is named iSupplierID rather than iID, which affects only named-argument calls.
    ''' </summary>
    Public Function SupplierListForSetUp(ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierListForSetUp
        Return MyBase.Channel.SupplierListForSetUp(iSupplierID, strDealerCode)
    End Function
    
    Public Function SupplierListForSetUpAsync(ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierListForSetUpAsync
        Return MyBase.Channel.SupplierListForSetUpAsync(iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the dealer code is sent, as with HandsetTariffSupplierList below.
    ''' </summary>
    Public Function ActiveSupplierList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ActiveSupplierList
        Return MyBase.Channel.ActiveSupplierList(strDealerCode)
    End Function
    
    Public Function ActiveSupplierListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ActiveSupplierListAsync
        Return MyBase.Channel.ActiveSupplierListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same one-argument shape as ActiveSupplierList, so the two are interchangeable at the
    ''' call site.
    ''' </summary>
    Public Function HandsetTariffSupplierList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffSupplierList
        Return MyBase.Channel.HandsetTariffSupplierList(strDealerCode)
    End Function
    
    Public Function HandsetTariffSupplierListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffSupplierListAsync
        Return MyBase.Channel.HandsetTariffSupplierListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same (Integer, String) shape as SupplierForGlobalID. Which kind of id the Integer
    ''' holds is fixed only by the method chosen.
    ''' </summary>
    Public Function SupplierForSyncronisingID(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierForSyncronisingID
        Return MyBase.Channel.SupplierForSyncronisingID(iID, strDealerCode)
    End Function
    
    Public Function SupplierForSyncronisingIDAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierForSyncronisingIDAsync
        Return MyBase.Channel.SupplierForSyncronisingIDAsync(iID, strDealerCode)
    End Function
    
    Public Function SupplierForGlobalID(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierForGlobalID
        Return MyBase.Channel.SupplierForGlobalID(iID, strDealerCode)
    End Function
    
    Public Function SupplierForGlobalIDAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierForGlobalIDAsync
        Return MyBase.Channel.SupplierForGlobalIDAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same parameters as SupplierSaveWithTransection. This proxy treats both alike, and
    ''' any transactional difference lies in the service operation invoked.
    ''' </summary>
    Public Function SupplierSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierSave
        Return MyBase.Channel.SupplierSave(dsChanges, strDealerCode)
    End Function
    
    Public Function SupplierSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierSaveAsync
        Return MyBase.Channel.SupplierSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Nothing in this method opens or joins a transaction. The call shape is identical to
    ''' SupplierSave.
    ''' </summary>
    Public Function SupplierSaveWithTransection(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierSaveWithTransection
        Return MyBase.Channel.SupplierSaveWithTransection(dsChanges, strDealerCode)
    End Function
    
    Public Function SupplierSaveWithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierSaveWithTransectionAsync
        Return MyBase.Channel.SupplierSaveWithTransectionAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three DataSets travel in one call, ordered dsChanges, dsOtherContacts, dsProductSupplier.
    ''' Because all three share one type, passing them out of order compiles.
    ''' </summary>
    Public Function SupplierSetupSaveWithTransection(ByVal dsChanges As System.Data.DataSet, ByVal dsOtherContacts As System.Data.DataSet, ByVal dsProductSupplier As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierSetupSaveWithTransection
        Return MyBase.Channel.SupplierSetupSaveWithTransection(dsChanges, dsOtherContacts, dsProductSupplier, strDealerCode)
    End Function
    
    Public Function SupplierSetupSaveWithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsOtherContacts As System.Data.DataSet, ByVal dsProductSupplier As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierSetupSaveWithTransectionAsync
        Return MyBase.Channel.SupplierSetupSaveWithTransectionAsync(dsChanges, dsOtherContacts, dsProductSupplier, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Order is DataSet, then SupplierId, then dealer code, matching the other DataSet-first saves.
    ''' </summary>
    Public Function SupplierContactWithAddressSave(ByVal dsChanges As System.Data.DataSet, ByVal SupplierId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierContactWithAddressSave
        Return MyBase.Channel.SupplierContactWithAddressSave(dsChanges, SupplierId, strDealerCode)
    End Function
    
    Public Function SupplierContactWithAddressSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SupplierId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierContactWithAddressSaveAsync
        Return MyBase.Channel.SupplierContactWithAddressSaveAsync(dsChanges, SupplierId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes fourteen positional arguments, including runs of adjacent Strings (sName, sReference,
    ''' sAccountCode, and later sTown through sProductName) and several Integers. Named arguments
    ''' such as sPostCode:="AB1" guard against shifting a value into the wrong slot, and bActive is
    ''' an Integer, so a Boolean needs explicit conversion.
    ''' </summary>
    Public Function SupplierSearch(ByVal sName As String, ByVal sReference As String, ByVal sAccountCode As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal iSupplierCategoryID As Integer, ByVal iCountryID As Integer, ByVal sTown As String, ByVal sPostCode As String, ByVal sProductCode As String, ByVal sProductName As String, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierSearch
        ' Each argument is forwarded as given. Nothing and an empty String are not normalised
        ' here, so any difference between them is decided by the service.
        Return MyBase.Channel.SupplierSearch(sName, sReference, sAccountCode, bActive, iSupplierTypeID, iSupplierCategoryID, iCountryID, sTown, sPostCode, sProductCode, sProductName, ProductCategoryID, DepartmentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Async form has the identical fourteen-argument list, so the same ordering care applies
    ''' when switching a caller to it.
    ''' </summary>
    Public Function SupplierSearchAsync(ByVal sName As String, ByVal sReference As String, ByVal sAccountCode As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal iSupplierCategoryID As Integer, ByVal iCountryID As Integer, ByVal sTown As String, ByVal sPostCode As String, ByVal sProductCode As String, ByVal sProductName As String, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierSearchAsync
        Return MyBase.Channel.SupplierSearchAsync(sName, sReference, sAccountCode, bActive, iSupplierTypeID, iSupplierCategoryID, iCountryID, sTown, sPostCode, sProductCode, sProductName, ProductCategoryID, DepartmentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A single SearchString replaces the separate text fields of SupplierSearch. The four Integer
    ''' filters follow in the order bActive, iSupplierTypeID, ProductCategoryID, DepartmentID.
    ''' </summary>
    Public Function SupplierSearchForSetup(ByVal SearchString As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierSearchForSetup
        Return MyBase.Channel.SupplierSearchForSetup(SearchString, bActive, iSupplierTypeID, ProductCategoryID, DepartmentID, strDealerCode)
    End Function
    
    Public Function SupplierSearchForSetupAsync(ByVal SearchString As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierSearchForSetupAsync
        Return MyBase.Channel.SupplierSearchForSetupAsync(SearchString, bActive, iSupplierTypeID, ProductCategoryID, DepartmentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same single-id lookup shape. The returned DataSet is not checked for Nothing.
    ''' </summary>
    Public Function SupplierTypeList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierTypeList
        Return MyBase.Channel.SupplierTypeList(iID, strDealerCode)
    End Function
    
    Public Function SupplierTypeListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierTypeListAsync
        Return MyBase.Channel.SupplierTypeListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Blocking call keyed by intSupplierID. Like every method here, it takes the dealer code as
    ''' its last argument and returns the channel's DataSet unchanged.
    ''' </summary>
    Public Function SupplierSiteList(ByVal intSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierSiteList
        Return MyBase.Channel.SupplierSiteList(intSupplierID, strDealerCode)
    End Function
End Class
