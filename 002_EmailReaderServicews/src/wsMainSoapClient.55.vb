' Client side of the wsMainSoap SOAP contract, built on ClientBase so that MyBase.Channel carries
' each call to the service. Methods whose interface signature takes plain parameters forward them
' straight to the channel. For NetworkSelect2 and NetworkSelect_Au, the contract takes a single
' request object instead. Convenience overloads copy loose arguments into that object, call the
' interface member through a cast of Me, and unwrap the DataSet from the response. Every operation
' except CreateProductInforDataset sends a dealer code with the call. Each synchronous operation
' has an Async twin that returns the channel's Task without awaiting it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Not itself part of the interface: it packs the three arguments into a NetworkSelect03
    ''' request and returns only the DataSet held in the NetworkSelect031 response, so callers never
    ''' handle the message types.
    ''' </summary>
    Public Function NetworkSelect2(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.NetworkSelect03 = New EmailReaderService.ws.NetworkSelect03()
        inValue.NetworkID = NetworkID
        inValue.supplierID = supplierID
        inValue.strDealerCode = strDealerCode
        ' The cast sends the call to the wsMainSoap.NetworkSelect2 member, which takes the request
        ' object, rather than back to this loose-parameter overload.
        Dim retVal As EmailReaderService.ws.NetworkSelect031 = CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelect2(inValue)
        Return retVal.NetworkSelect03Result
    End Function
    
    ''' <summary>
    ''' Marked Advanced so that editors can favour the loose-parameter overload. This request-object
    ''' form is the one the interface actually requires.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function NetworkSelect2Async(ByVal request As EmailReaderService.ws.NetworkSelect03) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect031) Implements EmailReaderService.ws.wsMainSoap.NetworkSelect2Async
        Return MyBase.Channel.NetworkSelect2Async(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this one returns the Task of the whole NetworkSelect031
    ''' wrapper. A caller must read NetworkSelect03Result from the awaited value to get the DataSet.
    ''' </summary>
    Public Function NetworkSelect2Async(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect031)
        Dim inValue As EmailReaderService.ws.NetworkSelect03 = New EmailReaderService.ws.NetworkSelect03()
        inValue.NetworkID = NetworkID
        inValue.supplierID = supplierID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelect2Async(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function NetworkSelect_Au(ByVal request As EmailReaderService.ws.NetworkSelect_AuRequest) As EmailReaderService.ws.NetworkSelect_AuResponse Implements EmailReaderService.ws.wsMainSoap.NetworkSelect_Au
        Return MyBase.Channel.NetworkSelect_Au(request)
    End Function
    
    ''' <summary>
    ''' Unlike NetworkSelect2, this call carries the cCalritroAuthentication object inside the
    ''' request and sends no supplier ID. Nothing here checks it for Nothing, so it goes to the
    ''' service exactly as given.
    ''' </summary>
    Public Function NetworkSelect_Au(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.NetworkSelect_AuRequest = New EmailReaderService.ws.NetworkSelect_AuRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.NetworkID = NetworkID
        inValue.strDealerCode = strDealerCode
        ' The cast picks the interface member taking NetworkSelect_AuRequest; without it the call
        ' would resolve to this same-named overload's sibling by argument types only, so the cast
        ' keeps the intent explicit.
        Dim retVal As EmailReaderService.ws.NetworkSelect_AuResponse = CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelect_Au(inValue)
        Return retVal.NetworkSelect_AuResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function NetworkSelect_AuAsync(ByVal request As EmailReaderService.ws.NetworkSelect_AuRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect_AuResponse) Implements EmailReaderService.ws.wsMainSoap.NetworkSelect_AuAsync
        Return MyBase.Channel.NetworkSelect_AuAsync(request)
    End Function
    
    ''' <summary>
    ''' As with NetworkSelect2Async, the awaited value is the NetworkSelect_AuResponse wrapper, not
    ''' the DataSet, so callers unwrap NetworkSelect_AuResult themselves.
    ''' </summary>
    Public Function NetworkSelect_AuAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.NetworkSelect_AuResponse)
        Dim inValue As EmailReaderService.ws.NetworkSelect_AuRequest = New EmailReaderService.ws.NetworkSelect_AuRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.NetworkID = NetworkID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).NetworkSelect_AuAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the whole DataSet as given and returns the DataSet the service sends back. This client
    ''' adds no filtering, so every table and row the caller includes is serialized.
    ''' </summary>
    Public Function NetworkUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NetworkUpdate
        Return MyBase.Channel.NetworkUpdate(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task comes straight from the channel, so a service fault surfaces only when the caller
    ''' awaits it, not when this method returns.
    ''' </summary>
    Public Function NetworkUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NetworkUpdateAsync
        Return MyBase.Channel.NetworkUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Direct pass-through of the network ID and dealer code; results, including an empty list,
    ''' arrive as a DataSet whose tables the caller must read.
    ''' </summary>
    Public Function NetworkServiceProviderList(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.NetworkServiceProviderList
        Return MyBase.Channel.NetworkServiceProviderList(NetworkID, strDealerCode)
    End Function
    
    Public Function NetworkServiceProviderListAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.NetworkServiceProviderListAsync
        Return MyBase.Channel.NetworkServiceProviderListAsync(NetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The credit term ID and dealer code go to the service unchanged, with no local check on the
    ''' ID's value.
    ''' </summary>
    Public Function CreditTermList(ByVal iCreditTermID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CreditTermList
        Return MyBase.Channel.CreditTermList(iCreditTermID, strDealerCode)
    End Function
    
    Public Function CreditTermListAsync(ByVal iCreditTermID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CreditTermListAsync
        Return MyBase.Channel.CreditTermListAsync(iCreditTermID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single-accelerator lookup keyed by ID, forwarded as is; AcceleratorListForNetwork below keys
    ''' the same kind of list by network ID instead.
    ''' </summary>
    Public Function AcceleratorList(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AcceleratorList
        Return MyBase.Channel.AcceleratorList(iAcceleratorID, strDealerCode)
    End Function
    
    Public Function AcceleratorListAsync(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AcceleratorListAsync
        Return MyBase.Channel.AcceleratorListAsync(iAcceleratorID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a network ID rather than an accelerator ID; both integers cross the wire the same way,
    ''' so passing the wrong one raises no error here.
    ''' </summary>
    Public Function AcceleratorListForNetwork(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AcceleratorListForNetwork
        Return MyBase.Channel.AcceleratorListForNetwork(iNetworkID, strDealerCode)
    End Function
    
    Public Function AcceleratorListForNetworkAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AcceleratorListForNetworkAsync
        Return MyBase.Channel.AcceleratorListForNetworkAsync(iNetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is sent as passed, so whatever rows the caller leaves in it, changed or not, are
    ''' serialized with the request.
    ''' </summary>
    Public Function AcceleratorSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AcceleratorSave
        Return MyBase.Channel.AcceleratorSave(dsChanges, strDealerCode)
    End Function
    
    Public Function AcceleratorSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AcceleratorSaveAsync
        Return MyBase.Channel.AcceleratorSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by accelerator ID like AcceleratorList, but a separate operation on the contract; the
    ''' two are not interchangeable through this client.
    ''' </summary>
    Public Function AcceleratorWithNetwork(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AcceleratorWithNetwork
        Return MyBase.Channel.AcceleratorWithNetwork(iAcceleratorID, strDealerCode)
    End Function
    
    Public Function AcceleratorWithNetworkAsync(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AcceleratorWithNetworkAsync
        Return MyBase.Channel.AcceleratorWithNetworkAsync(iAcceleratorID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the candidate name with the accelerator ID. The outcome comes back as a DataSet rather
    ''' than a Boolean, so the caller reads the validation result from the returned tables.
    ''' </summary>
    Public Function AcceleratorNameValidation(ByVal sAcceleratorName As String, ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AcceleratorNameValidation
        Return MyBase.Channel.AcceleratorNameValidation(sAcceleratorName, iAcceleratorID, strDealerCode)
    End Function
    
    Public Function AcceleratorNameValidationAsync(ByVal sAcceleratorName As String, ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AcceleratorNameValidationAsync
        Return MyBase.Channel.AcceleratorNameValidationAsync(sAcceleratorName, iAcceleratorID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The only operation in this file that takes no arguments and no dealer code; the call goes to
    ''' the channel with nothing attached.
    ''' </summary>
    Public Function CreateProductInforDataset() As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CreateProductInforDataset
        Return MyBase.Channel.CreateProductInforDataset
    End Function
    
    ''' <summary>
    ''' Parameterless like its synchronous twin; the returned Task completes with the DataSet the
    ''' service builds.
    ''' </summary>
    Public Function CreateProductInforDatasetAsync() As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CreateProductInforDatasetAsync
        Return MyBase.Channel.CreateProductInforDatasetAsync
    End Function
End Class
