' Forwards the email reader service's calls to the wsMainSoap SOAP contract through the channel
' held by a WCF ClientBase. The operations cover sale orders, retail initialisation lists,
' database update checks, connection export and search, and sale returns. Most operations come in
' a blocking form and a Task-returning form. Where the contract takes one request object, the
' public member that implements the contract hands that object to MyBase.Channel. A second
' overload builds the request from plain arguments, calls back through the interface cast, and
' returns only the result field of the response. The class keeps no fields of its own, so every
' call is a separate round trip over the channel that ClientBase owns.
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
    ''' The three values go to the channel in the order the interface declares them, and
    ''' bShowRetailReturn is passed through as given. The returned Task carries the DataSet from the
    ''' reply, so the caller must await or otherwise observe it to get the data or any error.
    ''' </summary>
    Public Function SaleOrderDataListForRetailReturnAsync(ByVal SaleOrderID As Integer, ByVal bShowRetailReturn As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataListForRetailReturnAsync
        Return MyBase.Channel.SaleOrderDataListForRetailReturnAsync(SaleOrderID, bShowRetailReturn, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the message-contract form. The whole SaleOrderDataByteListRequest goes to the
    ''' channel unchanged and the whole response comes back, so callers that need more than the
    ''' result field use this one. EditorBrowsableState.Advanced hides it from the default
    ''' IntelliSense list, which steers ordinary callers to the plain-parameter overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderDataByteList(ByVal request As EmailReaderService.ws.SaleOrderDataByteListRequest) As EmailReaderService.ws.SaleOrderDataByteListResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataByteList
        Return MyBase.Channel.SaleOrderDataByteList(request)
    End Function
    
    ''' <summary>
    ''' This convenience overload wraps the request form above. It returns only the byte array,
    ''' passed back as received; nothing here decodes or checks it.
    ''' </summary>
    Public Function SaleOrderDataByteList(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As Byte()
        ' A new request is built on every call, so nothing set on an earlier request carries over
        ' when one client instance serves many calls.
        Dim inValue As EmailReaderService.ws.SaleOrderDataByteListRequest = New EmailReaderService.ws.SaleOrderDataByteListRequest()
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        ' Casting Me to the interface makes the call dispatch through the wsMainSoap contract.
        ' That lands on the request-taking member above and from there on MyBase.Channel, so every
        ' path to the operation meets at one forwarding point.
        Dim retVal As EmailReaderService.ws.SaleOrderDataByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderDataByteList(inValue)
        ' Only SaleOrderDataByteListResult is handed back and the rest of the response object is
        ' dropped, so use the request form when more of it is needed.
        Return retVal.SaleOrderDataByteListResult
    End Function
    
    ''' <summary>
    ''' This is the asynchronous message-contract form. The Task yields the full response object,
    ''' and the caller reads SaleOrderDataByteListResult from it after awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderDataByteListAsync(ByVal request As EmailReaderService.ws.SaleOrderDataByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderDataByteListResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataByteListAsync
        Return MyBase.Channel.SaleOrderDataByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' The blocking overload unwraps the result before returning, but this one cannot do so until
    ''' the Task finishes. It therefore returns the response Task and leaves reading
    ''' SaleOrderDataByteListResult to the caller.
    ''' </summary>
    Public Function SaleOrderDataByteListAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderDataByteListResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderDataByteListRequest = New EmailReaderService.ws.SaleOrderDataByteListRequest()
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        ' This uses the same interface cast as the blocking overload, so both forms reach the
        ' service through the request-taking members.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderDataByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The interface itself takes SaleOrderID and strDealerCode without a request wrapper, so one
    ''' forwarding line is enough. The DataSet comes back exactly as the channel returns it.
    ''' </summary>
    Public Function SaleOrderDataList(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataList
        Return MyBase.Channel.SaleOrderDataList(SaleOrderID, strDealerCode)
    End Function
    
    Public Function SaleOrderDataListAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataListAsync
        Return MyBase.Channel.SaleOrderDataListAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bForB2BConnecting sits between the order ID and the dealer code. All three are passed by
    ''' position, so the argument order here must match the interface declaration.
    ''' </summary>
    Public Function SaleOrderDataListForB2BConnecting(ByVal SaleOrderID As Integer, ByVal bForB2BConnecting As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataListForB2BConnecting
        Return MyBase.Channel.SaleOrderDataListForB2BConnecting(SaleOrderID, bForB2BConnecting, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the asynchronous twin of the B2B call, with the same three arguments in the same
    ''' order. The Task completes with the reply's DataSet.
    ''' </summary>
    Public Function SaleOrderDataListForB2BConnectingAsync(ByVal SaleOrderID As Integer, ByVal bForB2BConnecting As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataListForB2BConnectingAsync
        Return MyBase.Channel.SaleOrderDataListForB2BConnectingAsync(SaleOrderID, bForB2BConnecting, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The member name ends in 1, but its request type is SaleOrderDataByteListWithoutTrackables
    ''' and the 1 moves to the response type instead. Keep these pairings when editing, because the
    ''' type names do not follow the method name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderDataByteList1(ByVal request As EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables) As EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataByteList1
        Return MyBase.Channel.SaleOrderDataByteList1(request)
    End Function
    
    ''' <summary>
    ''' This overload adds ChannelID to the fields of the plain SaleOrderDataByteList overload. All
    ''' three arguments are copied into the request, and only the bytes from
    ''' SaleOrderDataByteListWithoutTrackablesResult are returned.
    ''' </summary>
    Public Function SaleOrderDataByteList1(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables = New EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables()
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        inValue.ChannelID = ChannelID
        ' This uses the same interface-cast dispatch as the other convenience overloads. The
        ' result property is named after the request type, not after the method, so look for it
        ' under WithoutTrackables when reading the response.
        Dim retVal As EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderDataByteList1(inValue)
        Return retVal.SaleOrderDataByteListWithoutTrackablesResult
    End Function
    
    ''' <summary>
    ''' This is the asynchronous request-object form. The Task yields a
    ''' SaleOrderDataByteListWithoutTrackables1, from which the caller takes the byte array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderDataByteList1Async(ByVal request As EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataByteList1Async
        Return MyBase.Channel.SaleOrderDataByteList1Async(request)
    End Function
    
    ''' <summary>
    ''' This returns the response Task without unwrapping it. After awaiting, read
    ''' SaleOrderDataByteListWithoutTrackablesResult for the bytes.
    ''' </summary>
    Public Function SaleOrderDataByteList1Async(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables1)
        Dim inValue As EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables = New EmailReaderService.ws.SaleOrderDataByteListWithoutTrackables()
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        inValue.ChannelID = ChannelID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderDataByteList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' This is the DataSet counterpart of SaleOrderDataByteList1. It pairs the
    ''' SaleOrderDataListWithoutTrackables request with the SaleOrderDataListWithoutTrackables1
    ''' response and follows the same naming shift as the byte variant.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderDataList1(ByVal request As EmailReaderService.ws.SaleOrderDataListWithoutTrackables) As EmailReaderService.ws.SaleOrderDataListWithoutTrackables1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataList1
        Return MyBase.Channel.SaleOrderDataList1(request)
    End Function
    
    ''' <summary>
    ''' The fields are filled in the same order as the byte variant, and the DataSet comes from
    ''' SaleOrderDataListWithoutTrackablesResult. For example, SaleOrderID 42 and ChannelID 3 travel
    ''' as 42 and 3 in the request, and only the result DataSet of the reply comes back.
    ''' </summary>
    Public Function SaleOrderDataList1(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleOrderDataListWithoutTrackables = New EmailReaderService.ws.SaleOrderDataListWithoutTrackables()
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        inValue.ChannelID = ChannelID
        Dim retVal As EmailReaderService.ws.SaleOrderDataListWithoutTrackables1 = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderDataList1(inValue)
        Return retVal.SaleOrderDataListWithoutTrackablesResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderDataList1Async(ByVal request As EmailReaderService.ws.SaleOrderDataListWithoutTrackables) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderDataListWithoutTrackables1) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDataList1Async
        Return MyBase.Channel.SaleOrderDataList1Async(request)
    End Function
    
    ''' <summary>
    ''' This is the asynchronous counterpart. The caller awaits the response and then reads
    ''' SaleOrderDataListWithoutTrackablesResult.
    ''' </summary>
    Public Function SaleOrderDataList1Async(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderDataListWithoutTrackables1)
        Dim inValue As EmailReaderService.ws.SaleOrderDataListWithoutTrackables = New EmailReaderService.ws.SaleOrderDataListWithoutTrackables()
        inValue.SaleOrderID = SaleOrderID
        inValue.strDealerCode = strDealerCode
        inValue.ChannelID = ChannelID
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderDataList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Four identifying values go through in declaration order. EmployeeID, SiteID and
    ''' ApplicationId are all Integer, so a swapped pair still compiles and reaches the service with
    ''' the wrong meaning.
    ''' </summary>
    Public Function InitialisationRetailList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailList
        Return MyBase.Channel.InitialisationRetailList(EmployeeID, SiteID, ApplicationId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This takes the same four values in the same order as the blocking call. The Task yields the
    ''' reply's DataSet.
    ''' </summary>
    Public Function InitialisationRetailListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailListAsync
        Return MyBase.Channel.InitialisationRetailListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the primary list in DataSet form. The byte-array form for the same four inputs is
    ''' InitialisationRetailPrimaryByteList below.
    ''' </summary>
    Public Function InitialisationRetailPrimaryList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailPrimaryList
        Return MyBase.Channel.InitialisationRetailPrimaryList(EmployeeID, SiteID, ApplicationId, strDealerCode)
    End Function
    
    Public Function InitialisationRetailPrimaryListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailPrimaryListAsync
        Return MyBase.Channel.InitialisationRetailPrimaryListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the request-object form of the primary byte list. The request carries the same four
    ''' fields that the DataSet call takes as arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InitialisationRetailPrimaryByteList(ByVal request As EmailReaderService.ws.InitialisationRetailPrimaryByteListRequest) As EmailReaderService.ws.InitialisationRetailPrimaryByteListResponse Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailPrimaryByteList
        Return MyBase.Channel.InitialisationRetailPrimaryByteList(request)
    End Function
    
    ''' <summary>
    ''' The four arguments are copied into the request one by one, and only
    ''' InitialisationRetailPrimaryByteListResult is returned, unchanged.
    ''' </summary>
    Public Function InitialisationRetailPrimaryByteList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InitialisationRetailPrimaryByteListRequest = New EmailReaderService.ws.InitialisationRetailPrimaryByteListRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        ' The call dispatches through the interface so it reaches the request-taking member and
        ' then the channel, like the other wrapped operations.
        Dim retVal As EmailReaderService.ws.InitialisationRetailPrimaryByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InitialisationRetailPrimaryByteList(inValue)
        Return retVal.InitialisationRetailPrimaryByteListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InitialisationRetailPrimaryByteListAsync(ByVal request As EmailReaderService.ws.InitialisationRetailPrimaryByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitialisationRetailPrimaryByteListResponse) Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailPrimaryByteListAsync
        Return MyBase.Channel.InitialisationRetailPrimaryByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' The request is built exactly as in the blocking overload, but the response Task is returned
    ''' unopened. The caller reads InitialisationRetailPrimaryByteListResult after awaiting.
    ''' </summary>
    Public Function InitialisationRetailPrimaryByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitialisationRetailPrimaryByteListResponse)
        Dim inValue As EmailReaderService.ws.InitialisationRetailPrimaryByteListRequest = New EmailReaderService.ws.InitialisationRetailPrimaryByteListRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InitialisationRetailPrimaryByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the secondary list with the same four inputs as the primary one. Only the operation
    ''' name differs, so the choice between primary and secondary is made by which method is called.
    ''' </summary>
    Public Function InitialisationRetailSecondaryList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailSecondaryList
        Return MyBase.Channel.InitialisationRetailSecondaryList(EmployeeID, SiteID, ApplicationId, strDealerCode)
    End Function
    
    Public Function InitialisationRetailSecondaryListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailSecondaryListAsync
        Return MyBase.Channel.InitialisationRetailSecondaryListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the request-object form of the secondary byte list. It mirrors the primary byte list
    ''' with its own request and response types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InitialisationRetailSecondaryByteList(ByVal request As EmailReaderService.ws.InitialisationRetailSecondaryByteListRequest) As EmailReaderService.ws.InitialisationRetailSecondaryByteListResponse Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailSecondaryByteList
        Return MyBase.Channel.InitialisationRetailSecondaryByteList(request)
    End Function
    
    ''' <summary>
    ''' This follows the primary byte overload field for field and returns only
    ''' InitialisationRetailSecondaryByteListResult.
    ''' </summary>
    Public Function InitialisationRetailSecondaryByteList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.InitialisationRetailSecondaryByteListRequest = New EmailReaderService.ws.InitialisationRetailSecondaryByteListRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.InitialisationRetailSecondaryByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).InitialisationRetailSecondaryByteList(inValue)
        Return retVal.InitialisationRetailSecondaryByteListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InitialisationRetailSecondaryByteListAsync(ByVal request As EmailReaderService.ws.InitialisationRetailSecondaryByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitialisationRetailSecondaryByteListResponse) Implements EmailReaderService.ws.wsMainSoap.InitialisationRetailSecondaryByteListAsync
        Return MyBase.Channel.InitialisationRetailSecondaryByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' This is the asynchronous secondary byte overload. It fills the same four fields and returns
    ''' the response Task for the caller to unwrap.
    ''' </summary>
    Public Function InitialisationRetailSecondaryByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.InitialisationRetailSecondaryByteListResponse)
        Dim inValue As EmailReaderService.ws.InitialisationRetailSecondaryByteListRequest = New EmailReaderService.ws.InitialisationRetailSecondaryByteListRequest()
        inValue.EmployeeID = EmployeeID
        inValue.SiteID = SiteID
        inValue.ApplicationId = ApplicationId
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).InitialisationRetailSecondaryByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the request form of the version query. The request carries the current version plus
    ''' the two values that the plain overload treats as in/out.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DBReadNewUpdates(ByVal request As EmailReaderService.ws.DBReadNewUpdatesRequest) As EmailReaderService.ws.DBReadNewUpdatesResponse Implements EmailReaderService.ws.wsMainSoap.DBReadNewUpdates
        Return MyBase.Channel.DBReadNewUpdates(request)
    End Function
    
    ''' <summary>
    ''' intCurrentVersion is input only. intLatestVersion and strLatestVersionDescription are sent
    ''' and then overwritten from the response, so whatever the caller held before the call is
    ''' replaced. The returned string array is DBReadNewUpdatesResult.
    ''' </summary>
    Public Function DBReadNewUpdates(ByVal intCurrentVersion As Integer, ByRef intLatestVersion As Integer, ByRef strLatestVersionDescription As String) As String()
        Dim inValue As EmailReaderService.ws.DBReadNewUpdatesRequest = New EmailReaderService.ws.DBReadNewUpdatesRequest()
        inValue.intCurrentVersion = intCurrentVersion
        ' The ByRef values are sent as well, because the request type has fields for them.
        inValue.intLatestVersion = intLatestVersion
        inValue.strLatestVersionDescription = strLatestVersionDescription
        Dim retVal As EmailReaderService.ws.DBReadNewUpdatesResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DBReadNewUpdates(inValue)
        ' Without these two copy-back assignments, the ByRef arguments would keep their old
        ' values. For example, a caller passing intLatestVersion = 0 ends up holding whatever
        ' intLatestVersion the response carries. The description is replaced the same way, even
        ' with Nothing if the response has none.
        intLatestVersion = retVal.intLatestVersion
        strLatestVersionDescription = retVal.strLatestVersionDescription
        Return retVal.DBReadNewUpdatesResult
    End Function
    
    ''' <summary>
    ''' The asynchronous call takes the request object. ByRef outputs do not fit a call that returns
    ''' before the reply arrives, so after awaiting, the caller reads intLatestVersion and
    ''' strLatestVersionDescription from the response itself.
    ''' </summary>
    Public Function DBReadNewUpdatesAsync(ByVal request As EmailReaderService.ws.DBReadNewUpdatesRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DBReadNewUpdatesResponse) Implements EmailReaderService.ws.wsMainSoap.DBReadNewUpdatesAsync
        Return MyBase.Channel.DBReadNewUpdatesAsync(request)
    End Function
    
    ''' <summary>
    ''' This is the request form of the update-available check. The request carries bIsMandatory
    ''' alongside the dealer code.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DBUpdateAvailable(ByVal request As EmailReaderService.ws.DBUpdateAvailableRequest) As EmailReaderService.ws.DBUpdateAvailableResponse Implements EmailReaderService.ws.wsMainSoap.DBUpdateAvailable
        Return MyBase.Channel.DBUpdateAvailable(request)
    End Function
    
    ''' <summary>
    ''' bIsMandatory is sent and then replaced by the response value, and the Boolean return is
    ''' DBUpdateAvailableResult. A caller that passes a literal or an expression for bIsMandatory
    ''' loses the returned flag, because VB copies it into a temporary.
    ''' </summary>
    Public Function DBUpdateAvailable(ByRef bIsMandatory As Boolean, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.DBUpdateAvailableRequest = New EmailReaderService.ws.DBUpdateAvailableRequest()
        inValue.bIsMandatory = bIsMandatory
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.DBUpdateAvailableResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DBUpdateAvailable(inValue)
        ' Without this copy, the caller would see its own input value instead of the service's
        ' answer.
        bIsMandatory = retVal.bIsMandatory
        Return retVal.DBUpdateAvailableResult
    End Function
    
    ''' <summary>
    ''' The Task yields the whole response. Both DBUpdateAvailableResult and the returned
    ''' bIsMandatory must be read from it after awaiting.
    ''' </summary>
    Public Function DBUpdateAvailableAsync(ByVal request As EmailReaderService.ws.DBUpdateAvailableRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DBUpdateAvailableResponse) Implements EmailReaderService.ws.wsMainSoap.DBUpdateAvailableAsync
        Return MyBase.Channel.DBUpdateAvailableAsync(request)
    End Function
    
    ''' <summary>
    ''' This is the request form of the detailed check. The request carries bIsMandatory, the
    ''' dealer-details DataSet and the dealer code.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DBUpdateAvailableWithDetails(ByVal request As EmailReaderService.ws.DBUpdateAvailableWithDetailsRequest) As EmailReaderService.ws.DBUpdateAvailableWithDetailsResponse Implements EmailReaderService.ws.wsMainSoap.DBUpdateAvailableWithDetails
        Return MyBase.Channel.DBUpdateAvailableWithDetails(request)
    End Function
    
    ''' <summary>
    ''' This works like DBUpdateAvailable but also exchanges dsDealerDetails in both directions.
    ''' strDealerCode is input only.
    ''' </summary>
    Public Function DBUpdateAvailableWithDetails(ByRef bIsMandatory As Boolean, ByRef dsDealerDetails As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.DBUpdateAvailableWithDetailsRequest = New EmailReaderService.ws.DBUpdateAvailableWithDetailsRequest()
        inValue.bIsMandatory = bIsMandatory
        ' The caller's DataSet, which may be Nothing, is put into the request as it stands.
        inValue.dsDealerDetails = dsDealerDetails
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.DBUpdateAvailableWithDetailsResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DBUpdateAvailableWithDetails(inValue)
        bIsMandatory = retVal.bIsMandatory
        ' The caller's variable is rebound to the response's DataSet rather than having rows
        ' merged into the one passed in. Other references to the original DataSet are not updated
        ' by this assignment.
        dsDealerDetails = retVal.dsDealerDetails
        Return retVal.DBUpdateAvailableWithDetailsResult
    End Function
    
    ''' <summary>
    ''' The asynchronous form gives back the response object. The caller takes the result,
    ''' bIsMandatory and dsDealerDetails from it after awaiting.
    ''' </summary>
    Public Function DBUpdateAvailableWithDetailsAsync(ByVal request As EmailReaderService.ws.DBUpdateAvailableWithDetailsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DBUpdateAvailableWithDetailsResponse) Implements EmailReaderService.ws.wsMainSoap.DBUpdateAvailableWithDetailsAsync
        Return MyBase.Channel.DBUpdateAvailableWithDetailsAsync(request)
    End Function
    
    ''' <summary>
    ''' ConnectionIDList is a single String, so its list format is whatever the service expects.
    ''' This method does no splitting or checking and passes it with iSupplierID and the dealer
    ''' code.
    ''' </summary>
    Public Function ConnectionComponentDetailsForExporting(ByVal iSupplierID As Integer, ByVal ConnectionIDList As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentDetailsForExporting
        Return MyBase.Channel.ConnectionComponentDetailsForExporting(iSupplierID, ConnectionIDList, strDealerCode)
    End Function
    
    Public Function ConnectionComponentDetailsForExportingAsync(ByVal iSupplierID As Integer, ByVal ConnectionIDList As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionComponentDetailsForExportingAsync
        Return MyBase.Channel.ConnectionComponentDetailsForExportingAsync(iSupplierID, ConnectionIDList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is a Sub with no result. It hands ds and strDealerCode to the channel and returns when
    ''' the channel call returns, so the caller can only tell success by the absence of an
    ''' exception.
    ''' </summary>
    Public Sub ConnectionUpdateExportedFlag(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.ConnectionUpdateExportedFlag
        MyBase.Channel.ConnectionUpdateExportedFlag(ds, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' This returns a non-generic Task, so awaiting it is the only way to observe completion or
    ''' failure.
    ''' </summary>
    Public Function ConnectionUpdateExportedFlagAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.ConnectionUpdateExportedFlagAsync
        Return MyBase.Channel.ConnectionUpdateExportedFlagAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eight arguments pass through in the interface's order. No range or ordering check between
    ''' dDateFrom and dDateTo happens here, so a From date later than To reaches the service
    ''' unchanged.
    ''' </summary>
    Public Function ConnectionDetailsForDirectExporting(ByVal NetworkID As Integer, ByVal sUserName As String, ByVal sPassword As String, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String, ByVal iFilterTables As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDetailsForDirectExporting
        Return MyBase.Channel.ConnectionDetailsForDirectExporting(NetworkID, sUserName, sPassword, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, iFilterTables)
    End Function
    
    ''' <summary>
    ''' This is the asynchronous form of the direct export, with the same eight arguments in the
    ''' same order. The Task yields the reply's DataSet.
    ''' </summary>
    Public Function ConnectionDetailsForDirectExportingAsync(ByVal NetworkID As Integer, ByVal sUserName As String, ByVal sPassword As String, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String, ByVal iFilterTables As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDetailsForDirectExportingAsync
        Return MyBase.Channel.ConnectionDetailsForDirectExportingAsync(NetworkID, sUserName, sPassword, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, iFilterTables)
    End Function
    
    ''' <summary>
    ''' The request carries the cCalritroAuthentication object alongside the search values. The
    ''' overload below fills it from plain parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionSearchForConnectAfterDispatchComplete(ByVal request As EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteRequest) As EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionSearchForConnectAfterDispatchComplete
        Return MyBase.Channel.ConnectionSearchForConnectAfterDispatchComplete(request)
    End Function
    
    ''' <summary>
    ''' This overload takes DealerCode, not strDealerCode, plus a cCalritroAuthentication
    ''' object. Both are put into the request as given, and nothing here checks either for
    ''' Nothing.
    ''' </summary>
    Public Function ConnectionSearchForConnectAfterDispatchComplete(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal DespatchID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String) As System.Data.DataSet
        ' DespatchID keys this search. The other values, including AllConnection and
        ' LogedInEmployeeID, are copied into the request fields of the same names without change.
        Dim inValue As EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteRequest = New EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.DespatchID = DespatchID
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.AllConnection = AllConnection
        inValue.SiteID = SiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.DealerCode = DealerCode
        ' The call dispatches through the interface to the request-taking member above, then only
        ' the DataSet result is returned.
        Dim retVal As EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionSearchForConnectAfterDispatchComplete(inValue)
        Return retVal.ConnectionSearchForConnectAfterDispatchCompleteResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionSearchForConnectAfterDispatchCompleteAsync(ByVal request As EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionSearchForConnectAfterDispatchCompleteAsync
        Return MyBase.Channel.ConnectionSearchForConnectAfterDispatchCompleteAsync(request)
    End Function
    
    ''' <summary>
    ''' The request is filled exactly as in the blocking overload, but the response Task is
    ''' returned. The DataSet is read from ConnectionSearchForConnectAfterDispatchCompleteResult
    ''' after awaiting.
    ''' </summary>
    Public Function ConnectionSearchForConnectAfterDispatchCompleteAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal DespatchID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteResponse)
        Dim inValue As EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteRequest = New EmailReaderService.ws.ConnectionSearchForConnectAfterDispatchCompleteRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.DespatchID = DespatchID
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.AllConnection = AllConnection
        inValue.SiteID = SiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionSearchForConnectAfterDispatchCompleteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the request form of the dispatching-time search. Its shape matches the
    ''' after-dispatch request except that SaleOrderID takes the place of DespatchID.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionSearchForConnectWhenDispatching(ByVal request As EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingRequest) As EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingResponse Implements EmailReaderService.ws.wsMainSoap.ConnectionSearchForConnectWhenDispatching
        Return MyBase.Channel.ConnectionSearchForConnectWhenDispatching(request)
    End Function
    
    ''' <summary>
    ''' The authentication object and six values are copied into the request without checks. Like
    ''' the after-dispatch overload, this one uses DealerCode rather than strDealerCode.
    ''' </summary>
    Public Function ConnectionSearchForConnectWhenDispatching(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal SaleOrderID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingRequest = New EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.SaleOrderID = SaleOrderID
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.AllConnection = AllConnection
        inValue.SiteID = SiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.DealerCode = DealerCode
        ' The call dispatches through the interface, then
        ' ConnectionSearchForConnectWhenDispatchingResult is unwrapped and the rest of the
        ' response is dropped.
        Dim retVal As EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionSearchForConnectWhenDispatching(inValue)
        Return retVal.ConnectionSearchForConnectWhenDispatchingResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConnectionSearchForConnectWhenDispatchingAsync(ByVal request As EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingResponse) Implements EmailReaderService.ws.wsMainSoap.ConnectionSearchForConnectWhenDispatchingAsync
        Return MyBase.Channel.ConnectionSearchForConnectWhenDispatchingAsync(request)
    End Function
    
    ''' <summary>
    ''' This is the asynchronous overload. It builds the same request and leaves the caller to
    ''' unwrap the DataSet from the awaited response.
    ''' </summary>
    Public Function ConnectionSearchForConnectWhenDispatchingAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal SaleOrderID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingResponse)
        Dim inValue As EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingRequest = New EmailReaderService.ws.ConnectionSearchForConnectWhenDispatchingRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.SaleOrderID = SaleOrderID
        inValue.ConnectionStatusID = ConnectionStatusID
        inValue.AllConnection = AllConnection
        inValue.SiteID = SiteID
        inValue.LogedInEmployeeID = LogedInEmployeeID
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConnectionSearchForConnectWhenDispatchingAsync(inValue)
    End Function
    
    ''' <summary>
    ''' PhoneNumber is sent exactly as given, with no trimming or normalising here. Two spellings of
    ''' one number therefore reach the service as different strings.
    ''' </summary>
    Public Function GetSamePhoneNumberInActiveConnections(ByVal PhoneNumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetSamePhoneNumberInActiveConnections
        Return MyBase.Channel.GetSamePhoneNumberInActiveConnections(PhoneNumber, strDealerCode)
    End Function
    
    Public Function GetSamePhoneNumberInActiveConnectionsAsync(ByVal PhoneNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetSamePhoneNumberInActiveConnectionsAsync
        Return MyBase.Channel.GetSamePhoneNumberInActiveConnectionsAsync(PhoneNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bWithoutSubStatus and the dealer code are the only inputs, and the status list comes back as
    ''' a DataSet.
    ''' </summary>
    Public Function GetConnectionStatusList(ByVal bWithoutSubStatus As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetConnectionStatusList
        Return MyBase.Channel.GetConnectionStatusList(bWithoutSubStatus, strDealerCode)
    End Function
    
    Public Function GetConnectionStatusListAsync(ByVal bWithoutSubStatus As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetConnectionStatusListAsync
        Return MyBase.Channel.GetConnectionStatusListAsync(bWithoutSubStatus, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The caller's DataSet goes out with the dealer code and user name, and the method returns
    ''' whatever DataSet the channel gives back. ds is passed ByVal and is not reassigned here.
    ''' </summary>
    Public Function TempProductIDInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal strUserName As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TempProductIDInsert
        Return MyBase.Channel.TempProductIDInsert(ds, strDealerCode, strUserName)
    End Function
    
    Public Function TempProductIDInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal strUserName As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TempProductIDInsertAsync
        Return MyBase.Channel.TempProductIDInsertAsync(ds, strDealerCode, strUserName)
    End Function
    
    ''' <summary>
    ''' This is the retail variant of the invoice-reference search. It forwards both sInvoiceRef and
    ''' iInvoiceID, and the service decides how to use them.
    ''' </summary>
    Public Function SaleReturnSearchByInvoiceRefForRetail(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByInvoiceRefForRetail
        Return MyBase.Channel.SaleReturnSearchByInvoiceRefForRetail(sInvoiceRef, iInvoiceID, strDealerCode)
    End Function
    
    Public Function SaleReturnSearchByInvoiceRefForRetailAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByInvoiceRefForRetailAsync
        Return MyBase.Channel.SaleReturnSearchByInvoiceRefForRetailAsync(sInvoiceRef, iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' LoginSiteID is a String here, unlike the Integer site IDs elsewhere in this class, so
    ''' callers pass the site as text.
    ''' </summary>
    Public Function DealerReturnReceiveLookup(ByVal LoginSiteID As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveLookup
        Return MyBase.Channel.DealerReturnReceiveLookup(LoginSiteID, strDealerCode)
    End Function
    
    Public Function DealerReturnReceiveLookupAsync(ByVal LoginSiteID As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerReturnReceiveLookupAsync
        Return MyBase.Channel.DealerReturnReceiveLookupAsync(LoginSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the non-retail invoice search, with the same three inputs as the retail variant
    ''' above. Which of the two is called decides the operation reached.
    ''' </summary>
    Public Function SaleReturnSearchByInvoiceRef(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByInvoiceRef
        Return MyBase.Channel.SaleReturnSearchByInvoiceRef(sInvoiceRef, iInvoiceID, strDealerCode)
    End Function
    
    Public Function SaleReturnSearchByInvoiceRefAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByInvoiceRefAsync
        Return MyBase.Channel.SaleReturnSearchByInvoiceRefAsync(sInvoiceRef, iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This takes only the invoice reference and no invoice ID.
    ''' </summary>
    Public Function RetailSaleReturnSearchByInvoiceRef(ByVal sInvoiceRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RetailSaleReturnSearchByInvoiceRef
        Return MyBase.Channel.RetailSaleReturnSearchByInvoiceRef(sInvoiceRef, strDealerCode)
    End Function
    
    Public Function RetailSaleReturnSearchByInvoiceRefAsync(ByVal sInvoiceRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RetailSaleReturnSearchByInvoiceRefAsync
        Return MyBase.Channel.RetailSaleReturnSearchByInvoiceRefAsync(sInvoiceRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Despite the Id in its name, this still receives sInvoiceRef along with iInvoiceID and
    ''' forwards both.
    ''' </summary>
    Public Function RetailSaleReturnSearchByInvoiceId(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RetailSaleReturnSearchByInvoiceId
        Return MyBase.Channel.RetailSaleReturnSearchByInvoiceId(sInvoiceRef, iInvoiceID, strDealerCode)
    End Function
    
    Public Function RetailSaleReturnSearchByInvoiceIdAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RetailSaleReturnSearchByInvoiceIdAsync
        Return MyBase.Channel.RetailSaleReturnSearchByInvoiceIdAsync(sInvoiceRef, iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter keeps the spelling sBarbode. It is forwarded unchanged with the dealer code.
    ''' </summary>
    Public Function SaleReturnSearchByBarCode(ByVal sBarbode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByBarCode
        Return MyBase.Channel.SaleReturnSearchByBarCode(sBarbode, strDealerCode)
    End Function
    
    Public Function SaleReturnSearchByBarCodeAsync(ByVal sBarbode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnSearchByBarCodeAsync
        Return MyBase.Channel.SaleReturnSearchByBarCodeAsync(sBarbode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the only input, so the reply's lookups depend on nothing else sent from
    ''' here.
    ''' </summary>
    Public Function SaleReturnLoadWithLookUps(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnLoadWithLookUps
        Return MyBase.Channel.SaleReturnLoadWithLookUps(strDealerCode)
    End Function
    
    Public Function SaleReturnLoadWithLookUpsAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnLoadWithLookUpsAsync
        Return MyBase.Channel.SaleReturnLoadWithLookUpsAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' iLogedInSiteID and bLoadSiteLocation are forwarded unchanged with the dealer code.
    ''' </summary>
    Public Function SaleReturnLoadWithAllLookUps(ByVal iLogedInSiteID As Integer, ByVal bLoadSiteLocation As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnLoadWithAllLookUps
        Return MyBase.Channel.SaleReturnLoadWithAllLookUps(iLogedInSiteID, bLoadSiteLocation, strDealerCode)
    End Function
    
    Public Function SaleReturnLoadWithAllLookUpsAsync(ByVal iLogedInSiteID As Integer, ByVal bLoadSiteLocation As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnLoadWithAllLookUpsAsync
        Return MyBase.Channel.SaleReturnLoadWithAllLookUpsAsync(iLogedInSiteID, bLoadSiteLocation, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This lists returns against an existing sale order by iSaleOrderID. The single-line variant
    ''' keyed by detail ID follows.
    ''' </summary>
    Public Function SaleReturnListExistingSaleOrder(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnListExistingSaleOrder
        Return MyBase.Channel.SaleReturnListExistingSaleOrder(iSaleOrderID, strDealerCode)
    End Function
    
    Public Function SaleReturnListExistingSaleOrderAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnListExistingSaleOrderAsync
        Return MyBase.Channel.SaleReturnListExistingSaleOrderAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the same kind of lookup keyed by iSaleOrderDetailID instead of the order ID.
    ''' </summary>
    Public Function SaleReturnListExistingSaleOrderBySaleOrderDetailID(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnListExistingSaleOrderBySaleOrderDetailID
        Return MyBase.Channel.SaleReturnListExistingSaleOrderBySaleOrderDetailID(iSaleOrderDetailID, strDealerCode)
    End Function
    
    Public Function SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync
        Return MyBase.Channel.SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(iSaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the dealer code is sent, and the reply's DataSet is returned as given.
    ''' </summary>
    Public Function SaleReturnLoadEmptySale(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnLoadEmptySale
        Return MyBase.Channel.SaleReturnLoadEmptySale(strDealerCode)
    End Function
    
    Public Function SaleReturnLoadEmptySaleAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnLoadEmptySaleAsync
        Return MyBase.Channel.SaleReturnLoadEmptySaleAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The operation is named for product codes, but the input is sTrackableNumber. It is forwarded
    ''' unchanged.
    ''' </summary>
    Public Function SaleReturnProductCodeSearch(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnProductCodeSearch
        Return MyBase.Channel.SaleReturnProductCodeSearch(sTrackableNumber, strDealerCode)
    End Function
    
    Public Function SaleReturnProductCodeSearchAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnProductCodeSearchAsync
        Return MyBase.Channel.SaleReturnProductCodeSearchAsync(sTrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iExcludeReturnOrderID is forwarded next to iSaleOrderDetailID. Passing the return order
    ''' being edited lets the service leave that order out of its count.
    ''' </summary>
    Public Function SaleReturnQuantityReturnedCheck(ByVal iSaleOrderDetailID As Integer, ByVal iExcludeReturnOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnQuantityReturnedCheck
        Return MyBase.Channel.SaleReturnQuantityReturnedCheck(iSaleOrderDetailID, iExcludeReturnOrderID, strDealerCode)
    End Function
    
    Public Function SaleReturnQuantityReturnedCheckAsync(ByVal iSaleOrderDetailID As Integer, ByVal iExcludeReturnOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnQuantityReturnedCheckAsync
        Return MyBase.Channel.SaleReturnQuantityReturnedCheckAsync(iSaleOrderDetailID, iExcludeReturnOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The connection list is keyed by iSaleOrderDetailID, and the DataSet is returned as received.
    ''' </summary>
    Public Function SaleReturnConnectionList(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnConnectionList
        Return MyBase.Channel.SaleReturnConnectionList(iSaleOrderDetailID, strDealerCode)
    End Function
    
    Public Function SaleReturnConnectionListAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleReturnConnectionListAsync
        Return MyBase.Channel.SaleReturnConnectionListAsync(iSaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This returns a plain Boolean from the reply for the given iConnectionID. Nothing here maps
    ''' or defaults it.
    ''' </summary>
    Public Function SaleReturnCachBackPaidCheck(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleReturnCachBackPaidCheck
        Return MyBase.Channel.SaleReturnCachBackPaidCheck(iConnectionID, strDealerCode)
    End Function
    
    Public Function SaleReturnCachBackPaidCheckAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleReturnCachBackPaidCheckAsync
        Return MyBase.Channel.SaleReturnCachBackPaidCheckAsync(iConnectionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Five arguments go through in the interface order. iCountryID, iSiteID and iProductID are all
    ''' Integer, so a swapped pair compiles unnoticed, while bActiveOnly is the only flag.
    ''' </summary>
    Public Function SaleReturnProductList(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleReturnProductList
        Return MyBase.Channel.SaleReturnProductList(iCountryID, iSiteID, iProductID, bActiveOnly, strDealerCode)
    End Function
    
End Class
