' Client proxy for the wsMainSoap SOAP service. Each public method sends one service operation
' through the WCF channel held by the ClientBase base class, either synchronously or as a Task.
' Operations come in two shapes. Plain operations pass their arguments straight to MyBase.Channel.
' Message-wrapped operations pair an interface method that takes a request object with a flat
' overload; the overload fills a new request, calls back through the wsMainSoap interface, and
' either unwraps the result field or returns the Task of the whole response. The channel is the
' only state the methods share, and every operation carries a strDealerCode value, either as a
' parameter or inside its request object.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Plain pass-through: the five arguments reach the channel in the same order, and the Task
    ''' completes with the DataSet the service replies with. iSearchField and iSearchOpt are both
    ''' Integer and sit next to each other. Swapping them still compiles under Option Strict but
    ''' sends different values.
    ''' </summary>
    Public Function EmployeeSearchAsync(ByVal sSearchValue As String, ByVal iSearchField As Integer, ByVal iSearchOpt As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeSearchAsync
        Return MyBase.Channel.EmployeeSearchAsync(sSearchValue, iSearchField, iSearchOpt, bActive, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced browsable state hides this request-object form from IntelliSense when advanced
    ''' members are hidden, which steers callers to the flat overload. It is still the member that
    ''' implements EmployeeSearchAdvance on the interface, so every flat call ends up here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeSearchAdvance(ByVal request As EmailReaderService.ws.EmployeeSearchAdvanceRequest) As EmailReaderService.ws.EmployeeSearchAdvanceResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeSearchAdvance
        ' The request object goes to the channel unchanged, and the response wrapper comes back
        ' unchanged; unwrapping is left to the flat overload.
        Return MyBase.Channel.EmployeeSearchAdvance(request)
    End Function
    
    ''' <summary>
    ''' Flat overload: copies seven arguments one-to-one into a newly created
    ''' EmployeeSearchAdvanceRequest, whose fields have the same names as the parameters. It then
    ''' returns only the DataSet from the reply. A fresh request is built on every call, so
    ''' concurrent callers never share a request object.
    ''' </summary>
    Public Function EmployeeSearchAdvance(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sUname As String, ByVal sLastName As String, ByVal sFirstName As String, ByVal iSiteID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.EmployeeSearchAdvanceRequest = New EmailReaderService.ws.EmployeeSearchAdvanceRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sUname = sUname
        inValue.sLastName = sLastName
        inValue.sFirstName = sFirstName
        inValue.iSiteID = iSiteID
        inValue.iGroupID = iGroupID
        inValue.strDealerCode = strDealerCode
        ' Calling through the wsMainSoap interface reaches whichever method implements
        ' EmployeeSearchAdvance, here the request-object form. That way, renaming the implementing
        ' method does not break this call.
        Dim retVal As EmailReaderService.ws.EmployeeSearchAdvanceResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeSearchAdvance(inValue)
        ' Only EmployeeSearchAdvanceResult leaves this method; the response wrapper itself is
        ' discarded.
        Return retVal.EmployeeSearchAdvanceResult
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of the request-object form; the Task completes with the full
    ''' EmployeeSearchAdvanceResponse rather than the DataSet inside it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeSearchAdvanceAsync(ByVal request As EmailReaderService.ws.EmployeeSearchAdvanceRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeSearchAdvanceResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeSearchAdvanceAsync
        Return MyBase.Channel.EmployeeSearchAdvanceAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous flat overload, this one returns the Task of the whole response
    ''' wrapper. A caller must await it and then read EmployeeSearchAdvanceResult itself.
    ''' </summary>
    Public Function EmployeeSearchAdvanceAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sUname As String, ByVal sLastName As String, ByVal sFirstName As String, ByVal iSiteID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeSearchAdvanceResponse)
        Dim inValue As EmailReaderService.ws.EmployeeSearchAdvanceRequest = New EmailReaderService.ws.EmployeeSearchAdvanceRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sUname = sUname
        inValue.sLastName = sLastName
        inValue.sFirstName = sFirstName
        inValue.iSiteID = iSiteID
        inValue.iGroupID = iGroupID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch again selects the Implements member, so this reaches the channel
        ' through the request-object async form.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeSearchAdvanceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form behind EmployeePermission, hidden from IntelliSense the same way as the
    ''' other wrapped operations. The flat overloads below call into it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeePermission(ByVal request As EmailReaderService.ws.EmployeePermissionRequest) As EmailReaderService.ws.EmployeePermissionResponse Implements EmailReaderService.ws.wsMainSoap.EmployeePermission
        Return MyBase.Channel.EmployeePermission(request)
    End Function
    
    ''' <summary>
    ''' Builds an EmployeePermissionRequest from the authentication object, EmployeeID and
    ''' strDealerCode, then returns only the DataSet result. The cCalritroAuthentication argument is
    ''' stored in the request as is; this method does not read or check it.
    ''' </summary>
    Public Function EmployeePermission(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.EmployeePermissionRequest = New EmailReaderService.ws.EmployeePermissionRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        ' The interface call routes to the request-object form, which forwards the request to the
        ' channel.
        Dim retVal As EmailReaderService.ws.EmployeePermissionResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeePermission(inValue)
        ' Unwraps EmployeePermissionResult; callers of this overload never see the response
        ' wrapper.
        Return retVal.EmployeePermissionResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeePermissionAsync(ByVal request As EmailReaderService.ws.EmployeePermissionRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeePermissionResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeePermissionAsync
        Return MyBase.Channel.EmployeePermissionAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of EmployeePermissionResponse), not Task(Of DataSet). After awaiting, read
    ''' EmployeePermissionResult to get the same value the synchronous overload returns.
    ''' </summary>
    Public Function EmployeePermissionAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeePermissionResponse)
        Dim inValue As EmailReaderService.ws.EmployeePermissionRequest = New EmailReaderService.ws.EmployeePermissionRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).EmployeePermissionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for EmployeeRole; it has the same request shape as EmployeePermission
    ''' (authentication, EmployeeID, strDealerCode), but the requests and responses are different
    ''' types and go to a different operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeRole(ByVal request As EmailReaderService.ws.EmployeeRoleRequest) As EmailReaderService.ws.EmployeeRoleResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeRole
        Return MyBase.Channel.EmployeeRole(request)
    End Function
    
    ''' <summary>
    ''' Flat overload: fills an EmployeeRoleRequest with the three arguments and returns
    ''' EmployeeRoleResult. Because the parameter list matches EmployeePermission exactly, only the
    ''' method name decides which service operation runs.
    ''' </summary>
    Public Function EmployeeRole(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.EmployeeRoleRequest = New EmailReaderService.ws.EmployeeRoleRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch sends the request through the Implements member and so to the
        ' channel.
        Dim retVal As EmailReaderService.ws.EmployeeRoleResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeRole(inValue)
        Return retVal.EmployeeRoleResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeRoleAsync(ByVal request As EmailReaderService.ws.EmployeeRoleRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeRoleResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeRoleAsync
        Return MyBase.Channel.EmployeeRoleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form; the caller receives the response wrapper and unwraps EmployeeRoleResult
    ''' after awaiting.
    ''' </summary>
    Public Function EmployeeRoleAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeRoleResponse)
        Dim inValue As EmailReaderService.ws.EmployeeRoleRequest = New EmailReaderService.ws.EmployeeRoleRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeRoleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plain operation with no request wrapper: the interface itself takes EmployeeID, a DataSet of
    ''' roles and strDealerCode. The DataSet argument is handed to the channel as given, and the
    ''' reply is another DataSet.
    ''' </summary>
    Public Function EmployeeRoleSave(ByVal EmployeeID As Integer, ByVal dsEmployeeRole As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeRoleSave
        Return MyBase.Channel.EmployeeRoleSave(EmployeeID, dsEmployeeRole, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeRoleSave with the same arguments; the Task completes with the DataSet
    ''' the service returns.
    ''' </summary>
    Public Function EmployeeRoleSaveAsync(ByVal EmployeeID As Integer, ByVal dsEmployeeRole As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeRoleSaveAsync
        Return MyBase.Channel.EmployeeRoleSaveAsync(EmployeeID, dsEmployeeRole, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends EmployeeID, Password and strDealerCode straight to the channel and returns the Integer
    ''' the service replies with. This method does not interpret that Integer.
    ''' </summary>
    Public Function EmployeePwdSave(ByVal EmployeeID As Integer, ByVal Password As String, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.EmployeePwdSave
        Return MyBase.Channel.EmployeePwdSave(EmployeeID, Password, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async counterpart; the Task completes with the same Integer the synchronous call returns.
    ''' </summary>
    Public Function EmployeePwdSaveAsync(ByVal EmployeeID As Integer, ByVal Password As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.EmployeePwdSaveAsync
        Return MyBase.Channel.EmployeePwdSaveAsync(EmployeeID, Password, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The 1 suffix separates this operation from the three-argument EmployeePwdSave. Its request
    ''' type is EmployeePwdSavewithNextloginFlage, and its response type is the same name with 1
    ''' appended.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeePwdSave1(ByVal request As EmailReaderService.ws.EmployeePwdSavewithNextloginFlage) As EmailReaderService.ws.EmployeePwdSavewithNextloginFlage1 Implements EmailReaderService.ws.wsMainSoap.EmployeePwdSave1
        Return MyBase.Channel.EmployeePwdSave1(request)
    End Function
    
    ''' <summary>
    ''' Adds bnextLogingFlage to the three arguments of EmployeePwdSave and returns the Integer from
    ''' EmployeePwdSavewithNextloginFlageResult. EmployeePwdSave sends no flag, so the two
    ''' operations cannot be swapped without changing what reaches the service.
    ''' </summary>
    Public Function EmployeePwdSave1(ByVal EmployeeID As Integer, ByVal Password As String, ByVal bnextLogingFlage As Boolean, ByVal strDealerCode As String) As Integer
        Dim inValue As EmailReaderService.ws.EmployeePwdSavewithNextloginFlage = New EmailReaderService.ws.EmployeePwdSavewithNextloginFlage()
        inValue.EmployeeID = EmployeeID
        inValue.Password = Password
        inValue.bnextLogingFlage = bnextLogingFlage
        inValue.strDealerCode = strDealerCode
        ' The interface call lands on EmployeePwdSave1, the request form above, because that
        ' member implements the interface method of the same name.
        Dim retVal As EmailReaderService.ws.EmployeePwdSavewithNextloginFlage1 = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeePwdSave1(inValue)
        Return retVal.EmployeePwdSavewithNextloginFlageResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeePwdSave1Async(ByVal request As EmailReaderService.ws.EmployeePwdSavewithNextloginFlage) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeePwdSavewithNextloginFlage1) Implements EmailReaderService.ws.wsMainSoap.EmployeePwdSave1Async
        Return MyBase.Channel.EmployeePwdSave1Async(request)
    End Function
    
    ''' <summary>
    ''' Async flat form; it returns the Task of EmployeePwdSavewithNextloginFlage1, and the Integer
    ''' must be read from EmployeePwdSavewithNextloginFlageResult after awaiting.
    ''' </summary>
    Public Function EmployeePwdSave1Async(ByVal EmployeeID As Integer, ByVal Password As String, ByVal bnextLogingFlage As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeePwdSavewithNextloginFlage1)
        Dim inValue As EmailReaderService.ws.EmployeePwdSavewithNextloginFlage = New EmailReaderService.ws.EmployeePwdSavewithNextloginFlage()
        inValue.EmployeeID = EmployeeID
        inValue.Password = Password
        inValue.bnextLogingFlage = bnextLogingFlage
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).EmployeePwdSave1Async(inValue)
    End Function
    
    ''' <summary>
    ''' EmployeeMenu returns an XmlNode. EmployeeMenuDataset below takes an extra
    ''' cCalritroAuthentication argument and returns a DataSet, so the two cannot be swapped
    ''' without changing the caller's handling of the result.
    ''' </summary>
    Public Function EmployeeMenu(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Xml.XmlNode Implements EmailReaderService.ws.wsMainSoap.EmployeeMenu
        ' The XmlNode comes straight from the channel; this method neither parses nor copies it.
        Return MyBase.Channel.EmployeeMenu(EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of EmployeeMenu; its Task also yields an XmlNode, so it follows the same rules as
    ''' the synchronous form when compared with EmployeeMenuDataset.
    ''' </summary>
    Public Function EmployeeMenuAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Xml.XmlNode) Implements EmailReaderService.ws.wsMainSoap.EmployeeMenuAsync
        Return MyBase.Channel.EmployeeMenuAsync(EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form for EmployeeMenuDataset; this wrapped operation carries the
    ''' authentication object that EmployeeMenu does not.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeMenuDataset(ByVal request As EmailReaderService.ws.EmployeeMenuDatasetRequest) As EmailReaderService.ws.EmployeeMenuDatasetResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeMenuDataset
        Return MyBase.Channel.EmployeeMenuDataset(request)
    End Function
    
    ''' <summary>
    ''' Packs authentication, EmployeeID, ApplicationID and strDealerCode into an
    ''' EmployeeMenuDatasetRequest and returns EmployeeMenuDatasetResult. EmployeeID and
    ''' ApplicationID are both Integer and are assigned by name, so their order in the request is
    ''' fixed here regardless of the caller.
    ''' </summary>
    Public Function EmployeeMenuDataset(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.EmployeeMenuDatasetRequest = New EmailReaderService.ws.EmployeeMenuDatasetRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.ApplicationID = ApplicationID
        inValue.strDealerCode = strDealerCode
        ' The cast to the interface routes the call to the Implements member, which passes the
        ' request to the channel.
        Dim retVal As EmailReaderService.ws.EmployeeMenuDatasetResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeMenuDataset(inValue)
        Return retVal.EmployeeMenuDatasetResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeMenuDatasetAsync(ByVal request As EmailReaderService.ws.EmployeeMenuDatasetRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeMenuDatasetResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeMenuDatasetAsync
        Return MyBase.Channel.EmployeeMenuDatasetAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the response wrapper, so awaiting callers read EmployeeMenuDatasetResult
    ''' from it.
    ''' </summary>
    Public Function EmployeeMenuDatasetAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeMenuDatasetResponse)
        Dim inValue As EmailReaderService.ws.EmployeeMenuDatasetRequest = New EmailReaderService.ws.EmployeeMenuDatasetRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.ApplicationID = ApplicationID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeMenuDatasetAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plain operation that adds FunctionID after ApplicationID. All three IDs are Integer, so the
    ''' order EmployeeID, ApplicationID, FunctionID must be kept by callers; the compiler cannot
    ''' catch a swap.
    ''' </summary>
    Public Function EmployeeMenuForFunction(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FunctionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeMenuForFunction
        Return MyBase.Channel.EmployeeMenuForFunction(EmployeeID, ApplicationID, FunctionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through with the same argument order; its Task yields the DataSet.
    ''' </summary>
    Public Function EmployeeMenuForFunctionAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FunctionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeMenuForFunctionAsync
        Return MyBase.Channel.EmployeeMenuForFunctionAsync(EmployeeID, ApplicationID, FunctionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes FunctionID and strDealerCode to the channel and returns the DataSet reply unchanged.
    ''' </summary>
    Public Function FunctionList(ByVal FunctionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.FunctionList
        Return MyBase.Channel.FunctionList(FunctionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of FunctionList.
    ''' </summary>
    Public Function FunctionListAsync(ByVal FunctionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.FunctionListAsync
        Return MyBase.Channel.FunctionListAsync(FunctionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form for EmployeeFunctionList; it has the same request fields as
    ''' EmployeeMenuDataset, but it is a separate operation with its own request and response types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeFunctionList(ByVal request As EmailReaderService.ws.EmployeeFunctionListRequest) As EmailReaderService.ws.EmployeeFunctionListResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeFunctionList
        Return MyBase.Channel.EmployeeFunctionList(request)
    End Function
    
    ''' <summary>
    ''' Builds an EmployeeFunctionListRequest from four arguments and returns
    ''' EmployeeFunctionListResult, dropping the wrapper.
    ''' </summary>
    Public Function EmployeeFunctionList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.EmployeeFunctionListRequest = New EmailReaderService.ws.EmployeeFunctionListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.ApplicationID = ApplicationID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch selects the request form, which forwards to the channel.
        Dim retVal As EmailReaderService.ws.EmployeeFunctionListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeFunctionList(inValue)
        Return retVal.EmployeeFunctionListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeFunctionListAsync(ByVal request As EmailReaderService.ws.EmployeeFunctionListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeFunctionListResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeFunctionListAsync
        Return MyBase.Channel.EmployeeFunctionListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form returning the response wrapper; callers unwrap EmployeeFunctionListResult
    ''' after awaiting.
    ''' </summary>
    Public Function EmployeeFunctionListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeFunctionListResponse)
        Dim inValue As EmailReaderService.ws.EmployeeFunctionListRequest = New EmailReaderService.ws.EmployeeFunctionListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.ApplicationID = ApplicationID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeFunctionListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for login. The EmployeeLoginResponse it returns carries both the Boolean
    ''' result and an employeeID field, which the flat overload uses.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeLogin(ByVal request As EmailReaderService.ws.EmployeeLoginRequest) As EmailReaderService.ws.EmployeeLoginResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeLogin
        Return MyBase.Channel.EmployeeLogin(request)
    End Function
    
    ''' <summary>
    ''' Flat login: sends ten values in one EmployeeLoginRequest, returns EmployeeLoginResult, and
    ''' overwrites the caller's employeeID with the value from the response. employeeID is ByRef, so
    ''' callers must pass a variable, not a constant or an expression, if they want to read the
    ''' returned ID.
    ''' </summary>
    Public Function EmployeeLogin(ByVal username As String, ByVal password As String, ByRef employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.EmployeeLoginRequest = New EmailReaderService.ws.EmployeeLoginRequest()
        inValue.username = username
        inValue.password = password
        ' The caller's current employeeID is sent in the request as well as being read back
        ' afterwards, so whatever value the variable holds on entry reaches the service.
        inValue.employeeID = employeeID
        inValue.ApplicationID = ApplicationID
        inValue.MACAddress = MACAddress
        inValue.PublicIP = PublicIP
        inValue.InternalIP = InternalIP
        inValue.SiteID = SiteID
        ' IsAccountLocked is ByVal here, so any lock state the service reports is not copied back
        ' to the caller; only employeeID is written back.
        inValue.IsAccountLocked = IsAccountLocked
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.EmployeeLoginResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeLogin(inValue)
        ' Written back only after the reply arrives; if the call throws, the caller's variable
        ' keeps its old value. Example: pass 0, the response holds employeeID 17 and
        ' EmployeeLoginResult True, so the variable becomes 17 and the method returns True.
        employeeID = retVal.employeeID
        Return retVal.EmployeeLoginResult
    End Function
    
    ''' <summary>
    ''' Asynchronous login takes the request object directly. The caller fills EmployeeLoginRequest
    ''' and, after awaiting, reads employeeID and EmployeeLoginResult from the response, because no
    ''' ByRef write-back happens on this path.
    ''' </summary>
    Public Function EmployeeLoginAsync(ByVal request As EmailReaderService.ws.EmployeeLoginRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeLoginResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeLoginAsync
        Return MyBase.Channel.EmployeeLoginAsync(request)
    End Function
    
    ''' <summary>
    ''' Plain pass-through of five values, in the order EmployeeID, SiteID, WorkstationID,
    ''' ApplicationID, strDealerCode; the Boolean reply is returned as is.
    ''' </summary>
    Public Function EmployeeLogoutUpdate(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.EmployeeLogoutUpdate
        Return MyBase.Channel.EmployeeLogoutUpdate(EmployeeID, SiteID, WorkstationID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeLogoutUpdate; the Task yields the same Boolean.
    ''' </summary>
    Public Function EmployeeLogoutUpdateAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.EmployeeLogoutUpdateAsync
        Return MyBase.Channel.EmployeeLogoutUpdateAsync(EmployeeID, SiteID, WorkstationID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends FunctionID, ApplicationID, EmployeeID and strDealerCode to the channel and returns the
    ''' service's Boolean. The three Integers share one type, so their order must match this
    ''' signature.
    ''' </summary>
    Public Function AccessPermited(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccessPermited
        Return MyBase.Channel.AccessPermited(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of AccessPermited with identical argument order.
    ''' </summary>
    Public Function AccessPermitedAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccessPermitedAsync
        Return MyBase.Channel.AccessPermitedAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same parameter list as AccessPermited; only the service operation differs, so choosing
    ''' between the two is purely a choice of method name.
    ''' </summary>
    Public Function AccessPermitedForSaleReturn(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.AccessPermitedForSaleReturn
        Return MyBase.Channel.AccessPermitedForSaleReturn(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of AccessPermitedForSaleReturn.
    ''' </summary>
    Public Function AccessPermitedForSaleReturnAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.AccessPermitedForSaleReturnAsync
        Return MyBase.Channel.AccessPermitedForSaleReturnAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form for AccessPermited1, using AccessPermitedOverride as the request and
    ''' AccessPermitedOverride1 as the response. The response carries bIsOverride alongside the
    ''' Boolean result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AccessPermited1(ByVal request As EmailReaderService.ws.AccessPermitedOverride) As EmailReaderService.ws.AccessPermitedOverride1 Implements EmailReaderService.ws.wsMainSoap.AccessPermited1
        Return MyBase.Channel.AccessPermited1(request)
    End Function
    
    ''' <summary>
    ''' Flat overload: adds a ByRef bIsOverride to the AccessPermited arguments, sends it in the
    ''' request, and replaces it with the value from the response. The return value is
    ''' AccessPermitedOverrideResult.
    ''' </summary>
    Public Function AccessPermited1(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByRef bIsOverride As Boolean, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.AccessPermitedOverride = New EmailReaderService.ws.AccessPermitedOverride()
        inValue.FunctionID = FunctionID
        inValue.ApplicationID = ApplicationID
        inValue.EmployeeID = EmployeeID
        inValue.bIsOverride = bIsOverride
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.AccessPermitedOverride1 = CType(Me,EmailReaderService.ws.wsMainSoap).AccessPermited1(inValue)
        ' Updated only after a successful reply. Example: pass False, the response has bIsOverride
        ' True and AccessPermitedOverrideResult False, so the caller's variable becomes True while
        ' the method returns False.
        bIsOverride = retVal.bIsOverride
        Return retVal.AccessPermitedOverrideResult
    End Function
    
    ''' <summary>
    ''' Async request form. The caller builds AccessPermitedOverride and reads both bIsOverride and
    ''' AccessPermitedOverrideResult from the awaited response, since there is no ByRef write-back
    ''' here.
    ''' </summary>
    Public Function AccessPermited1Async(ByVal request As EmailReaderService.ws.AccessPermitedOverride) As System.Threading.Tasks.Task(Of EmailReaderService.ws.AccessPermitedOverride1) Implements EmailReaderService.ws.wsMainSoap.AccessPermited1Async
        Return MyBase.Channel.AccessPermited1Async(request)
    End Function
    
    ''' <summary>
    ''' Same four inputs as AccessPermited, but the reply is a DataSet passed back unchanged instead
    ''' of a single Boolean.
    ''' </summary>
    Public Function AccessPermitedFunctions(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccessPermitedFunctions
        Return MyBase.Channel.AccessPermitedFunctions(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of AccessPermitedFunctions.
    ''' </summary>
    Public Function AccessPermitedFunctionsAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccessPermitedFunctionsAsync
        Return MyBase.Channel.AccessPermitedFunctionsAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Plain operation taking the AccessPermited argument set and returning the service's DataSet
    ''' as is.
    ''' </summary>
    Public Function DataForLoadSaleWizard(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleWizard
        Return MyBase.Channel.DataForLoadSaleWizard(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of DataForLoadSaleWizard.
    ''' </summary>
    Public Function DataForLoadSaleWizardAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleWizardAsync
        Return MyBase.Channel.DataForLoadSaleWizardAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of DataForLoadSaleByteList; this class passes the request through
    ''' without reading any of its fields.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DataForLoadSaleByteList(ByVal request As EmailReaderService.ws.DataForLoadSaleByteListRequest) As EmailReaderService.ws.DataForLoadSaleByteListResponse Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleByteList
        Return MyBase.Channel.DataForLoadSaleByteList(request)
    End Function
    
    ''' <summary>
    ''' Takes the same eight arguments in the same order as DataForLoadSale, but returns the Byte()
    ''' from DataForLoadSaleByteListResult rather than a DataSet. The bytes are returned untouched
    ''' and not interpreted here.
    ''' </summary>
    Public Function DataForLoadSaleByteList(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal TPointSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DataForLoadSaleByteListRequest = New EmailReaderService.ws.DataForLoadSaleByteListRequest()
        inValue.FunctionID = FunctionID
        inValue.ApplicationID = ApplicationID
        inValue.EmployeeID = EmployeeID
        inValue.channelID = channelID
        inValue.bVirtual = bVirtual
        inValue.TPointSupplierID = TPointSupplierID
        inValue.SiteID = SiteID
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch sends the filled request through the Implements member to the
        ' channel.
        Dim retVal As EmailReaderService.ws.DataForLoadSaleByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DataForLoadSaleByteList(inValue)
        Return retVal.DataForLoadSaleByteListResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DataForLoadSaleByteListAsync(ByVal request As EmailReaderService.ws.DataForLoadSaleByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DataForLoadSaleByteListResponse) Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleByteListAsync
        Return MyBase.Channel.DataForLoadSaleByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async flat form; the Task yields the response wrapper, and the bytes sit in
    ''' DataForLoadSaleByteListResult.
    ''' </summary>
    Public Function DataForLoadSaleByteListAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal TPointSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DataForLoadSaleByteListResponse)
        Dim inValue As EmailReaderService.ws.DataForLoadSaleByteListRequest = New EmailReaderService.ws.DataForLoadSaleByteListRequest()
        inValue.FunctionID = FunctionID
        inValue.ApplicationID = ApplicationID
        inValue.EmployeeID = EmployeeID
        inValue.channelID = channelID
        inValue.bVirtual = bVirtual
        inValue.TPointSupplierID = TPointSupplierID
        inValue.SiteID = SiteID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DataForLoadSaleByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plain eight-argument pass-through. Six of the arguments are Integer (FunctionID,
    ''' ApplicationID, EmployeeID, channelID, TPointSupplierID, SiteID) and one is Boolean, so
    ''' positional mistakes compile silently.
    ''' </summary>
    Public Function DataForLoadSale(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal TPointSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DataForLoadSale
        Return MyBase.Channel.DataForLoadSale(FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, TPointSupplierID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of DataForLoadSale with the same argument order.
    ''' </summary>
    Public Function DataForLoadSaleAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal TPointSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleAsync
        Return MyBase.Channel.DataForLoadSaleAsync(FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, TPointSupplierID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This member implements DataForLoadSaleCommonByteList under a different name. On the class,
    ''' therefore, the name DataForLoadSaleCommonByteList refers only to the String overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ws_wsMainSoap_DataForLoadSaleCommonByteList(ByVal request As EmailReaderService.ws.DataForLoadSaleCommonByteListRequest) As EmailReaderService.ws.DataForLoadSaleCommonByteListResponse Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleCommonByteList
        Return MyBase.Channel.DataForLoadSaleCommonByteList(request)
    End Function
    
    ''' <summary>
    ''' Wraps the single strDealerCode into a DataForLoadSaleCommonByteListRequest and returns the
    ''' Byte() result from the reply.
    ''' </summary>
    Public Function DataForLoadSaleCommonByteList(ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DataForLoadSaleCommonByteListRequest = New EmailReaderService.ws.DataForLoadSaleCommonByteListRequest()
        inValue.strDealerCode = strDealerCode
        ' Here the cast is required, not just a choice of style. The class has no
        ' DataForLoadSaleCommonByteList overload that takes a request, so only the interface call
        ' reaches the renamed member above.
        Dim retVal As EmailReaderService.ws.DataForLoadSaleCommonByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DataForLoadSaleCommonByteList(inValue)
        Return retVal.DataForLoadSaleCommonByteListResult
    End Function
    
    ''' <summary>
    ''' Async request form under the same prefixed name, implementing
    ''' DataForLoadSaleCommonByteListAsync on the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ws_wsMainSoap_DataForLoadSaleCommonByteListAsync(ByVal request As EmailReaderService.ws.DataForLoadSaleCommonByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DataForLoadSaleCommonByteListResponse) Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleCommonByteListAsync
        Return MyBase.Channel.DataForLoadSaleCommonByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the response wrapper; callers read DataForLoadSaleCommonByteListResult
    ''' after awaiting.
    ''' </summary>
    Public Function DataForLoadSaleCommonByteListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DataForLoadSaleCommonByteListResponse)
        Dim inValue As EmailReaderService.ws.DataForLoadSaleCommonByteListRequest = New EmailReaderService.ws.DataForLoadSaleCommonByteListRequest()
        inValue.strDealerCode = strDealerCode
        ' As in the synchronous form, the interface cast is the only route from this overload to
        ' the prefixed implementation.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DataForLoadSaleCommonByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Plain pass-through taking only strDealerCode and returning the DataSet reply; it is the
    ''' DataSet counterpart of the byte-array call above.
    ''' </summary>
    Public Function DataForLoadSaleCommon(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleCommon
        Return MyBase.Channel.DataForLoadSaleCommon(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of DataForLoadSaleCommon.
    ''' </summary>
    Public Function DataForLoadSaleCommonAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DataForLoadSaleCommonAsync
        Return MyBase.Channel.DataForLoadSaleCommonAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes EmployeeID, UserName and strDealerCode to the service and returns its Boolean reply
    ''' unchanged.
    ''' </summary>
    Public Function IsUserNameExist(ByVal EmployeeID As Integer, ByVal UserName As String, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.IsUserNameExist
        Return MyBase.Channel.IsUserNameExist(EmployeeID, UserName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of IsUserNameExist.
    ''' </summary>
    Public Function IsUserNameExistAsync(ByVal EmployeeID As Integer, ByVal UserName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.IsUserNameExistAsync
        Return MyBase.Channel.IsUserNameExistAsync(EmployeeID, UserName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends EmployeeID and strDealerCode and returns the service's DataSet as is.
    ''' </summary>
    Public Function ListEmployeeList(ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListEmployeeList
        Return MyBase.Channel.ListEmployeeList(EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of ListEmployeeList.
    ''' </summary>
    Public Function ListEmployeeListAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListEmployeeListAsync
        Return MyBase.Channel.ListEmployeeListAsync(EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two Booleans come first (bApproved, then bActive), followed by two Integer IDs. Adjacent
    ''' parameters of the same type can be swapped without a compile error, so keep this order.
    ''' </summary>
    Public Function ListCutomerList(ByVal bApproved As Boolean, ByVal bActive As Boolean, ByVal iCustomerCategoryID As Integer, ByVal iAccountManagerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCutomerList
        Return MyBase.Channel.ListCutomerList(bApproved, bActive, iCustomerCategoryID, iAccountManagerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of ListCutomerList with identical argument order.
    ''' </summary>
    Public Function ListCutomerListAsync(ByVal bApproved As Boolean, ByVal bActive As Boolean, ByVal iCustomerCategoryID As Integer, ByVal iAccountManagerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCutomerListAsync
        Return MyBase.Channel.ListCutomerListAsync(bApproved, bActive, iCustomerCategoryID, iAccountManagerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the other operations, this one takes strDealerCode first, followed by the login name
    ''' and password. All three are Strings, so a call written in the usual dealer-code-last order
    ''' compiles but sends the wrong values.
    ''' </summary>
    Public Function ValidateDistributerEmployeeByVal(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String) As String Implements EmailReaderService.ws.wsMainSoap.ValidateDistributerEmployeeByVal
        Return MyBase.Channel.ValidateDistributerEmployeeByVal(strDealerCode, strLoginName, strPassword)
    End Function
    
    ''' <summary>
    ''' Async form; the Task yields the same String the synchronous call returns.
    ''' </summary>
    Public Function ValidateDistributerEmployeeByValAsync(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.ValidateDistributerEmployeeByValAsync
        Return MyBase.Channel.ValidateDistributerEmployeeByValAsync(strDealerCode, strLoginName, strPassword)
    End Function
    
    ''' <summary>
    ''' Takes a whole array of order IDs in one call. The array is passed to the channel as given,
    ''' and the reply is a single Boolean for the whole batch, not one result per ID.
    ''' </summary>
    Public Function SaleOrderChangeFulfillMentSite(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal NewSiteID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderChangeFulfillMentSite
        Return MyBase.Channel.SaleOrderChangeFulfillMentSite(SOIDs, EmployeeID, NewSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of SaleOrderChangeFulfillMentSite; the Task yields the single Boolean.
    ''' </summary>
    Public Function SaleOrderChangeFulfillMentSiteAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal NewSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderChangeFulfillMentSiteAsync
        Return MyBase.Channel.SaleOrderChangeFulfillMentSiteAsync(SOIDs, EmployeeID, NewSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the Date, channel ID, logged-in employee ID and strDealerCode to the channel in that
    ''' order, and returns the DataSet reply unchanged.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForCompanyList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForCompanyList
        Return MyBase.Channel.ConnectionKeyIndicatorsForCompanyList(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the company-level key indicators call.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForCompanyListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForCompanyListAsync
        Return MyBase.Channel.ConnectionKeyIndicatorsForCompanyListAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same as the company-level call with intSiteID inserted after intChannelID; intSiteID and
    ''' LoggingEmpID are both Integer.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForSiteList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForSiteList
        Return MyBase.Channel.ConnectionKeyIndicatorsForSiteList(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the site-level key indicators call.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForSiteListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForSiteListAsync
        Return MyBase.Channel.ConnectionKeyIndicatorsForSiteListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same parameter list as ConnectionKeyIndicatorsForSiteList; only the operation invoked
    ''' differs, so the method name alone selects which service call runs.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForAccountManagementList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForAccountManagementList
        Return MyBase.Channel.ConnectionKeyIndicatorsForAccountManagementList(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ConnectionKeyIndicatorsForAccountManagementList.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForAccountManagementListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForAccountManagementListAsync
        Return MyBase.Channel.ConnectionKeyIndicatorsForAccountManagementListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds intEmployeeID between intSiteID and LoggingEmpID. Those are three adjacent Integers, so
    ''' callers must keep the order exactly as declared.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForEmployeeList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForEmployeeList
        Return MyBase.Channel.ConnectionKeyIndicatorsForEmployeeList(dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through with the same six arguments in the same order.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsForEmployeeListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsForEmployeeListAsync
        Return MyBase.Channel.ConnectionKeyIndicatorsForEmployeeListAsync(dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the company-level argument set (date, channel, logged-in employee, dealer code) and
    ''' returns the DataSet reply as is.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsBestSites(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsBestSites
        Return MyBase.Channel.ConnectionKeyIndicatorsBestSites(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ConnectionKeyIndicatorsBestSites.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsBestSitesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsBestSitesAsync
        Return MyBase.Channel.ConnectionKeyIndicatorsBestSitesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as ConnectionKeyIndicatorsBestSites, forwarded to a different operation.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsBestAccountManagement(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsBestAccountManagement
        Return MyBase.Channel.ConnectionKeyIndicatorsBestAccountManagement(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ConnectionKeyIndicatorsBestAccountManagement.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsBestAccountManagementAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsBestAccountManagementAsync
        Return MyBase.Channel.ConnectionKeyIndicatorsBestAccountManagementAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the logged-in employee ID and strDealerCode, with no date or channel, and returns
    ''' the DataSet reply.
    ''' </summary>
    Public Function AccountManagementList(ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountManagementList
        Return MyBase.Channel.AccountManagementList(LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async pass-through of AccountManagementList.
    ''' </summary>
    Public Function AccountManagementListAsync(ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountManagementListAsync
        Return MyBase.Channel.AccountManagementListAsync(LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same four arguments as the other Best calls, in the same order, forwarded to its own
    ''' operation.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsBestEmployees(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsBestEmployees
        Return MyBase.Channel.ConnectionKeyIndicatorsBestEmployees(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ConnectionKeyIndicatorsBestEmployees; the Task yields the DataSet reply.
    ''' </summary>
    Public Function ConnectionKeyIndicatorsBestEmployeesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionKeyIndicatorsBestEmployeesAsync
        Return MyBase.Channel.ConnectionKeyIndicatorsBestEmployeesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode)
    End Function
    
End Class
