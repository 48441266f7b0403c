' Exposes the remote wsMainSoap operations to the program as ordinary methods on a WCF client
' object. Each member passes its arguments to MyBase.Channel, the contract proxy that ClientBase
' supplies, and returns whatever comes back. Most operations pass flat arguments straight through
' and come in two forms: a blocking form and an Async form that returns a Task. Some operations
' instead use request and response wrapper objects. For those, one method implements the contract
' member on the wrapper. A public overload with flat parameters fills a new wrapper, calls back
' through the interface and, in the blocking case, returns the single result field. No state is
' kept here beyond what ClientBase itself holds.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Implements the contract's EmployeeImageList under a different name, which leaves the public
    ''' name EmployeeImageList free for the string overload below. The Advanced browsable setting
    ''' hides this wrapper-level form from ordinary editor member lists. The request object is
    ''' forwarded untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ws_wsMainSoap_EmployeeImageList(ByVal request As EmailReaderService.ws.EmployeeImageListRequest) As EmailReaderService.ws.EmployeeImageListResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeImageList
        Return MyBase.Channel.EmployeeImageList(request)
    End Function
    
    ''' <summary>
    ''' Lets callers fetch the image list with just a dealer code. It builds the request wrapper and
    ''' returns only the byte array field of the reply, so callers never touch the wrapper types.
    ''' The bytes are returned exactly as received. Nothing here checks their length or interprets
    ''' them.
    ''' </summary>
    Public Function EmployeeImageList(ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.EmployeeImageListRequest = New EmailReaderService.ws.EmployeeImageListRequest()
        inValue.strDealerCode = strDealerCode
        ' The cast to the contract interface is what makes this call work. Through interface
        ' mapping, it reaches ws_wsMainSoap_EmployeeImageList. No public member of this class
        ' named EmployeeImageList accepts the request type, so Me.EmployeeImageList(inValue) would
        ' not resolve.
        Dim retVal As EmailReaderService.ws.EmployeeImageListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeImageList(inValue)
        Return retVal.EmployeeImageListResult
    End Function
    
    ''' <summary>
    ''' Async twin of the wrapper-level call. It hands back the channel's Task directly rather than
    ''' awaiting it here, so completion and any reply are observed only by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ws_wsMainSoap_EmployeeImageListAsync(ByVal request As EmailReaderService.ws.EmployeeImageListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeImageListResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeImageListAsync
        Return MyBase.Channel.EmployeeImageListAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking EmployeeImageList, this overload does not unwrap the reply. The Task
    ''' yields the whole EmployeeImageListResponse, and the caller reads EmployeeImageListResult
    ''' from it. For example, awaiting EmployeeImageListAsync(code) gives a response object, not a
    ''' Byte().
    ''' </summary>
    Public Function EmployeeImageListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeImageListResponse)
        Dim inValue As EmailReaderService.ws.EmployeeImageListRequest = New EmailReaderService.ws.EmployeeImageListRequest()
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).EmployeeImageListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards employee, year and dealer code in the order the contract declares them. The two
    ''' integers are both Integer, so swapping them at a call site still compiles but asks the
    ''' service for different data.
    ''' </summary>
    Public Function EmployeeTargetList(ByVal iEmployeeID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeTargetList
        Return MyBase.Channel.EmployeeTargetList(iEmployeeID, iYear, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeTargetList. The Task completes with the DataSet the service returns.
    ''' </summary>
    Public Function EmployeeTargetListAsync(ByVal iEmployeeID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeTargetListAsync
        Return MyBase.Channel.EmployeeTargetListAsync(iEmployeeID, iYear, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the caller's DataSet and dealer code to the save operation and returns the DataSet
    ''' from the reply. This class does not merge that reply back into dsEmployeeTarget, so the
    ''' caller must keep the returned object to see what the service sent back.
    ''' </summary>
    Public Function EmployeeTargetSave(ByVal dsEmployeeTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeTargetSave
        Return MyBase.Channel.EmployeeTargetSave(dsEmployeeTarget, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeTargetSave. It returns a Task of the reply DataSet, which has the same
    ''' relation to the argument as in the blocking call.
    ''' </summary>
    Public Function EmployeeTargetSaveAsync(ByVal dsEmployeeTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeTargetSaveAsync
        Return MyBase.Channel.EmployeeTargetSaveAsync(dsEmployeeTarget, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only a year and a dealer code, with no employee filter. The DataSet is whatever the
    ''' service returns for those two values.
    ''' </summary>
    Public Function EmployeeTargetListWithNames(ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeTargetListWithNames
        Return MyBase.Channel.EmployeeTargetListWithNames(iYear, strDealerCode)
    End Function
    
    Public Function EmployeeTargetListWithNamesAsync(ByVal iYear As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeTargetListWithNamesAsync
        Return MyBase.Channel.EmployeeTargetListWithNamesAsync(iYear, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes a DataSet of changes to the department functions save operation and returns the
    ''' DataSet from the reply. No row-state filtering happens here, so the whole DataSet given is
    ''' sent.
    ''' </summary>
    Public Function DepartmentFunctionsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DepartmentFunctionsSave
        Return MyBase.Channel.DepartmentFunctionsSave(dsChanges, strDealerCode)
    End Function
    
    Public Function DepartmentFunctionsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DepartmentFunctionsSaveAsync
        Return MyBase.Channel.DepartmentFunctionsSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Delete uses the same shape as the save above: a DataSet of changes in, a DataSet out. Which
    ''' rows get removed is decided by the service from the rows sent, not by anything in this
    ''' class.
    ''' </summary>
    Public Function DepartmentFunctionsDelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DepartmentFunctionsDelete
        Return MyBase.Channel.DepartmentFunctionsDelete(dsChanges, strDealerCode)
    End Function
    
    Public Function DepartmentFunctionsDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DepartmentFunctionsDeleteAsync
        Return MyBase.Channel.DepartmentFunctionsDeleteAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Flat, unauthenticated form of the group list. Compare SecurityGroupList_Secure, which sends
    ''' the same iID and dealer code inside a request wrapper along with an authentication object.
    ''' </summary>
    Public Function SecurityGroupList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SecurityGroupList
        Return MyBase.Channel.SecurityGroupList(iID, strDealerCode)
    End Function
    
    Public Function SecurityGroupListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupListAsync
        Return MyBase.Channel.SecurityGroupListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract-level form of the authenticated group list. It shares its name with the flat
    ''' overload below. VB tells the two apart by their parameter lists: one request object here,
    ''' three values there.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupList_Secure(ByVal request As EmailReaderService.ws.SecurityGroupList_SecureRequest) As EmailReaderService.ws.SecurityGroupList_SecureResponse Implements EmailReaderService.ws.wsMainSoap.SecurityGroupList_Secure
        Return MyBase.Channel.SecurityGroupList_Secure(request)
    End Function
    
    ''' <summary>
    ''' Packs the authentication object, iID and dealer code into a new
    ''' SecurityGroupList_SecureRequest and returns only SecurityGroupList_SecureResult from the
    ''' reply. The authentication argument is attached exactly as passed, so whatever the caller
    ''' supplies, including Nothing, is what gets sent.
    ''' </summary>
    Public Function SecurityGroupList_Secure(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SecurityGroupList_SecureRequest = New EmailReaderService.ws.SecurityGroupList_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        ' Going through the interface sends the call to the member marked Implements above, which
        ' then calls the channel. The reply wrapper is read on the next line, and no other field
        ' of it is used.
        Dim retVal As EmailReaderService.ws.SecurityGroupList_SecureResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupList_Secure(inValue)
        Return retVal.SecurityGroupList_SecureResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupList_SecureAsync(ByVal request As EmailReaderService.ws.SecurityGroupList_SecureRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupList_SecureResponse) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupList_SecureAsync
        Return MyBase.Channel.SecurityGroupList_SecureAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking overload. However, the Task yields the whole
    ''' SecurityGroupList_SecureResponse, so the caller must read SecurityGroupList_SecureResult
    ''' from it.
    ''' </summary>
    Public Function SecurityGroupList_SecureAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupList_SecureResponse)
        Dim inValue As EmailReaderService.ws.SecurityGroupList_SecureRequest = New EmailReaderService.ws.SecurityGroupList_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupList_SecureAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Straight pass-through of an ID and dealer code to the function list operation. No wrapper
    ''' types and no authentication object are involved.
    ''' </summary>
    Public Function SecurityFunctionList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SecurityFunctionList
        Return MyBase.Channel.SecurityFunctionList(iID, strDealerCode)
    End Function
    
    Public Function SecurityFunctionListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SecurityFunctionListAsync
        Return MyBase.Channel.SecurityFunctionListAsync(iID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean unchanged. This class raises nothing when the reply is False,
    ''' so a False reply goes unnoticed unless the caller checks the result.
    ''' </summary>
    Public Function SecurityGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SecurityGroupSave
        Return MyBase.Channel.SecurityGroupSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of SecurityGroupSave. The Task yields the same Boolean the blocking call would
    ''' return.
    ''' </summary>
    Public Function SecurityGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupSaveAsync
        Return MyBase.Channel.SecurityGroupSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Wrapper-level authenticated save. The request object is passed to the channel untouched, and
    ''' the full response wrapper is returned.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupSave_Secure(ByVal request As EmailReaderService.ws.SecurityGroupSave_SecureRequest) As EmailReaderService.ws.SecurityGroupSave_SecureResponse Implements EmailReaderService.ws.wsMainSoap.SecurityGroupSave_Secure
        Return MyBase.Channel.SecurityGroupSave_Secure(request)
    End Function
    
    ''' <summary>
    ''' Fills a SecurityGroupSave_SecureRequest with authentication, changes and dealer code, then
    ''' unwraps the Boolean SecurityGroupSave_SecureResult. The three fields are set before the
    ''' call, so the request must be fully built here rather than after.
    ''' </summary>
    Public Function SecurityGroupSave_Secure(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.SecurityGroupSave_SecureRequest = New EmailReaderService.ws.SecurityGroupSave_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsChanges = dsChanges
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.SecurityGroupSave_SecureResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupSave_Secure(inValue)
        Return retVal.SecurityGroupSave_SecureResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupSave_SecureAsync(ByVal request As EmailReaderService.ws.SecurityGroupSave_SecureRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupSave_SecureResponse) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupSave_SecureAsync
        Return MyBase.Channel.SecurityGroupSave_SecureAsync(request)
    End Function
    
    ''' <summary>
    ''' Same request building as the blocking overload. The returned Task carries the response
    ''' wrapper, not the Boolean, so callers unwrap SecurityGroupSave_SecureResult themselves.
    ''' </summary>
    Public Function SecurityGroupSave_SecureAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupSave_SecureResponse)
        Dim inValue As EmailReaderService.ws.SecurityGroupSave_SecureRequest = New EmailReaderService.ws.SecurityGroupSave_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsChanges = dsChanges
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupSave_SecureAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Lists rights for one group by iGroupID. The Integer is forwarded as is, with no range check
    ''' on this side.
    ''' </summary>
    Public Function SecurityGroupRightsList(ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsList
        Return MyBase.Channel.SecurityGroupRightsList(iGroupID, strDealerCode)
    End Function
    
    Public Function SecurityGroupRightsListAsync(ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsListAsync
        Return MyBase.Channel.SecurityGroupRightsListAsync(iGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract-level form of the authenticated rights list, taking and returning the wrapper types
    ''' directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupRightsList_Secure(ByVal request As EmailReaderService.ws.SecurityGroupRightsList_SecureRequest) As EmailReaderService.ws.SecurityGroupRightsList_SecureResponse Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsList_Secure
        Return MyBase.Channel.SecurityGroupRightsList_Secure(request)
    End Function
    
    ''' <summary>
    ''' Builds the authenticated rights request from three values and returns the DataSet held in
    ''' SecurityGroupRightsList_SecureResult. The order of the field assignments does not matter,
    ''' because nothing is sent until the interface call.
    ''' </summary>
    Public Function SecurityGroupRightsList_Secure(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SecurityGroupRightsList_SecureRequest = New EmailReaderService.ws.SecurityGroupRightsList_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iGroupID = iGroupID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.SecurityGroupRightsList_SecureResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupRightsList_Secure(inValue)
        Return retVal.SecurityGroupRightsList_SecureResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupRightsList_SecureAsync(ByVal request As EmailReaderService.ws.SecurityGroupRightsList_SecureRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupRightsList_SecureResponse) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsList_SecureAsync
        Return MyBase.Channel.SecurityGroupRightsList_SecureAsync(request)
    End Function
    
    ''' <summary>
    ''' Async authenticated rights list. It returns a Task of the response wrapper rather than of
    ''' the DataSet.
    ''' </summary>
    Public Function SecurityGroupRightsList_SecureAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupRightsList_SecureResponse)
        Dim inValue As EmailReaderService.ws.SecurityGroupRightsList_SecureRequest = New EmailReaderService.ws.SecurityGroupRightsList_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iGroupID = iGroupID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupRightsList_SecureAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Lists function categories for the given category ID and dealer code. The result is the
    ''' DataSet as received.
    ''' </summary>
    Public Function SecurityFunctionCategoryList(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SecurityFunctionCategoryList
        Return MyBase.Channel.SecurityFunctionCategoryList(iFunctionCategoryID, strDealerCode)
    End Function
    
    Public Function SecurityFunctionCategoryListAsync(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SecurityFunctionCategoryListAsync
        Return MyBase.Channel.SecurityFunctionCategoryListAsync(iFunctionCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract-level form of the authenticated category list, hidden from normal editor listings
    ''' like the other wrapper-level members.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityFunctionCategoryList_Secure(ByVal request As EmailReaderService.ws.SecurityFunctionCategoryList_SecureRequest) As EmailReaderService.ws.SecurityFunctionCategoryList_SecureResponse Implements EmailReaderService.ws.wsMainSoap.SecurityFunctionCategoryList_Secure
        Return MyBase.Channel.SecurityFunctionCategoryList_Secure(request)
    End Function
    
    ''' <summary>
    ''' Packs authentication, category ID and dealer code into a
    ''' SecurityFunctionCategoryList_SecureRequest. It then returns only
    ''' SecurityFunctionCategoryList_SecureResult, in the same way as the other flat _Secure
    ''' overloads.
    ''' </summary>
    Public Function SecurityFunctionCategoryList_Secure(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SecurityFunctionCategoryList_SecureRequest = New EmailReaderService.ws.SecurityFunctionCategoryList_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iFunctionCategoryID = iFunctionCategoryID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.SecurityFunctionCategoryList_SecureResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SecurityFunctionCategoryList_Secure(inValue)
        Return retVal.SecurityFunctionCategoryList_SecureResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityFunctionCategoryList_SecureAsync(ByVal request As EmailReaderService.ws.SecurityFunctionCategoryList_SecureRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityFunctionCategoryList_SecureResponse) Implements EmailReaderService.ws.wsMainSoap.SecurityFunctionCategoryList_SecureAsync
        Return MyBase.Channel.SecurityFunctionCategoryList_SecureAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart. The caller receives the full SecurityFunctionCategoryList_SecureResponse
    ''' and must read its result field.
    ''' </summary>
    Public Function SecurityFunctionCategoryList_SecureAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityFunctionCategoryList_SecureResponse)
        Dim inValue As EmailReaderService.ws.SecurityFunctionCategoryList_SecureRequest = New EmailReaderService.ws.SecurityFunctionCategoryList_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iFunctionCategoryID = iFunctionCategoryID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SecurityFunctionCategoryList_SecureAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Unauthenticated rights save. It returns the service's Boolean with no interpretation here.
    ''' </summary>
    Public Function SecurityGroupRightsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsSave
        Return MyBase.Channel.SecurityGroupRightsSave(dsChanges, strDealerCode)
    End Function
    
    Public Function SecurityGroupRightsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsSaveAsync
        Return MyBase.Channel.SecurityGroupRightsSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The search text strName reaches the service exactly as given. No trimming, wildcard handling
    ''' or escaping happens in this class.
    ''' </summary>
    Public Function SearchUserGroups(ByVal strName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SearchUserGroups
        Return MyBase.Channel.SearchUserGroups(strName, strDealerCode)
    End Function
    
    Public Function SearchUserGroupsAsync(ByVal strName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SearchUserGroupsAsync
        Return MyBase.Channel.SearchUserGroupsAsync(strName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Wrapper-level authenticated rights save. It forwards the request object to the channel and
    ''' returns the full response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupRightsSave_Secure(ByVal request As EmailReaderService.ws.SecurityGroupRightsSave_SecureRequest) As EmailReaderService.ws.SecurityGroupRightsSave_SecureResponse Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsSave_Secure
        Return MyBase.Channel.SecurityGroupRightsSave_Secure(request)
    End Function
    
    ''' <summary>
    ''' Builds SecurityGroupRightsSave_SecureRequest from authentication, changes and dealer code,
    ''' then returns the Boolean SecurityGroupRightsSave_SecureResult. It mirrors
    ''' SecurityGroupSave_Secure field for field.
    ''' </summary>
    Public Function SecurityGroupRightsSave_Secure(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
        Dim inValue As EmailReaderService.ws.SecurityGroupRightsSave_SecureRequest = New EmailReaderService.ws.SecurityGroupRightsSave_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsChanges = dsChanges
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.SecurityGroupRightsSave_SecureResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupRightsSave_Secure(inValue)
        Return retVal.SecurityGroupRightsSave_SecureResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SecurityGroupRightsSave_SecureAsync(ByVal request As EmailReaderService.ws.SecurityGroupRightsSave_SecureRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupRightsSave_SecureResponse) Implements EmailReaderService.ws.wsMainSoap.SecurityGroupRightsSave_SecureAsync
        Return MyBase.Channel.SecurityGroupRightsSave_SecureAsync(request)
    End Function
    
    ''' <summary>
    ''' Async authenticated rights save. The Task carries the response wrapper, so the Boolean is
    ''' one property further down.
    ''' </summary>
    Public Function SecurityGroupRightsSave_SecureAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SecurityGroupRightsSave_SecureResponse)
        Dim inValue As EmailReaderService.ws.SecurityGroupRightsSave_SecureRequest = New EmailReaderService.ws.SecurityGroupRightsSave_SecureRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsChanges = dsChanges
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SecurityGroupRightsSave_SecureAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Each permission check is a separate call to the service. Nothing is cached here, so checking
    ''' the same employee, function and application twice costs two round trips.
    ''' </summary>
    Public Function SecurityIsUserHavingFunctionPermission(ByVal iEmployeeID As Integer, ByVal iFunctionID As Integer, ByVal iApplicationID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SecurityIsUserHavingFunctionPermission
        Return MyBase.Channel.SecurityIsUserHavingFunctionPermission(iEmployeeID, iFunctionID, iApplicationID, strDealerCode)
    End Function
    
    Public Function SecurityIsUserHavingFunctionPermissionAsync(ByVal iEmployeeID As Integer, ByVal iFunctionID As Integer, ByVal iApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SecurityIsUserHavingFunctionPermissionAsync
        Return MyBase.Channel.SecurityIsUserHavingFunctionPermissionAsync(iEmployeeID, iFunctionID, iApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the menu as an XmlNode built from the reply. Callers navigate the node themselves,
    ''' because this class does no XML parsing of its own.
    ''' </summary>
    Public Function EmployeeApplicationMenuXML(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Xml.XmlNode Implements EmailReaderService.ws.wsMainSoap.EmployeeApplicationMenuXML
        Return MyBase.Channel.EmployeeApplicationMenuXML(EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    Public Function EmployeeApplicationMenuXMLAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Xml.XmlNode) Implements EmailReaderService.ws.wsMainSoap.EmployeeApplicationMenuXMLAsync
        Return MyBase.Channel.EmployeeApplicationMenuXMLAsync(EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists product types for the given ID and dealer code, returning the reply DataSet unchanged.
    ''' </summary>
    Public Function ProductTypeList(ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductTypeList
        Return MyBase.Channel.ProductTypeList(ProductTypeID, strDealerCode)
    End Function
    
    Public Function ProductTypeListAsync(ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductTypeListAsync
        Return MyBase.Channel.ProductTypeListAsync(ProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves product type changes and returns the DataSet that the service sends back. The argument
    ''' dsChanges is not updated from that reply here.
    ''' </summary>
    Public Function ProductTypeSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductTypeSave
        Return MyBase.Channel.ProductTypeSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductTypeSaveAsync
        Return MyBase.Channel.ProductTypeSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Five arguments go to the search in the contract's order: name text, search option, product
    ''' type, active-only flag and dealer code. iSearchOpt is passed as a bare Integer with no
    ''' validation here.
    ''' </summary>
    Public Function ProductClassSearch(ByVal sName As String, ByVal iSearchOpt As Integer, ByVal ProductTypeID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassSearch
        Return MyBase.Channel.ProductClassSearch(sName, iSearchOpt, ProductTypeID, ActiveOnly, strDealerCode)
    End Function
    
    Public Function ProductClassSearchAsync(ByVal sName As String, ByVal iSearchOpt As Integer, ByVal ProductTypeID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassSearchAsync
        Return MyBase.Channel.ProductClassSearchAsync(sName, iSearchOpt, ProductTypeID, ActiveOnly, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four-argument class list. The variants ProductClassList1 and ProductClassList2 below extend
    ''' this same parameter set, first with a connection type and then also with an ordering field.
    ''' </summary>
    Public Function ProductClassList(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassList
        Return MyBase.Channel.ProductClassList(iProductClassID, bIsConnectableOnly, iProductTypeID, strDealerCode)
    End Function
    
    Public Function ProductClassListAsync(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassListAsync
        Return MyBase.Channel.ProductClassListAsync(iProductClassID, bIsConnectableOnly, iProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Implements the contract member ProductClassList1. Its wrapper types are ProductClassList02
    ''' for the request and ProductClassList021 for the reply, so their numeric suffixes do not
    ''' match the method name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductClassList1(ByVal request As EmailReaderService.ws.ProductClassList02) As EmailReaderService.ws.ProductClassList021 Implements EmailReaderService.ws.wsMainSoap.ProductClassList1
        Return MyBase.Channel.ProductClassList1(request)
    End Function
    
    ''' <summary>
    ''' Copies all five values into a ProductClassList02 request and unwraps the reply. The result
    ''' field is named ProductClassList02Result after the wrapper, not after the method.
    ''' </summary>
    Public Function ProductClassList1(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductClassList02 = New EmailReaderService.ws.ProductClassList02()
        inValue.iProductClassID = iProductClassID
        inValue.bIsConnectableOnly = bIsConnectableOnly
        inValue.iProductTypeID = iProductTypeID
        inValue.iConnectionTypeID = iConnectionTypeID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.ProductClassList021 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductClassList1(inValue)
        Return retVal.ProductClassList02Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductClassList1Async(ByVal request As EmailReaderService.ws.ProductClassList02) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductClassList021) Implements EmailReaderService.ws.wsMainSoap.ProductClassList1Async
        Return MyBase.Channel.ProductClassList1Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same ProductClassList02 request. It returns a Task of the ProductClassList021
    ''' wrapper, so the caller reads ProductClassList02Result after awaiting.
    ''' </summary>
    Public Function ProductClassList1Async(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductClassList021)
        Dim inValue As EmailReaderService.ws.ProductClassList02 = New EmailReaderService.ws.ProductClassList02()
        inValue.iProductClassID = iProductClassID
        inValue.bIsConnectableOnly = bIsConnectableOnly
        inValue.iProductTypeID = iProductTypeID
        inValue.iConnectionTypeID = iConnectionTypeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductClassList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Contract-level form of ProductClassList2, using the ProductClassList03 request and
    ''' ProductClassList031 reply wrappers.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductClassList2(ByVal request As EmailReaderService.ws.ProductClassList03) As EmailReaderService.ws.ProductClassList031 Implements EmailReaderService.ws.wsMainSoap.ProductClassList2
        Return MyBase.Channel.ProductClassList2(request)
    End Function
    
    ''' <summary>
    ''' Same as ProductClassList1 plus OrderingField, which is sent as a bare Integer. The DataSet
    ''' is taken from ProductClassList03Result.
    ''' </summary>
    Public Function ProductClassList2(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal OrderingField As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductClassList03 = New EmailReaderService.ws.ProductClassList03()
        inValue.iProductClassID = iProductClassID
        inValue.bIsConnectableOnly = bIsConnectableOnly
        inValue.iProductTypeID = iProductTypeID
        inValue.iConnectionTypeID = iConnectionTypeID
        inValue.OrderingField = OrderingField
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.ProductClassList031 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductClassList2(inValue)
        Return retVal.ProductClassList03Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductClassList2Async(ByVal request As EmailReaderService.ws.ProductClassList03) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductClassList031) Implements EmailReaderService.ws.wsMainSoap.ProductClassList2Async
        Return MyBase.Channel.ProductClassList2Async(request)
    End Function
    
    ''' <summary>
    ''' Async six-value overload. The Task yields the ProductClassList031 wrapper rather than the
    ''' DataSet inside it.
    ''' </summary>
    Public Function ProductClassList2Async(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal OrderingField As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductClassList031)
        Dim inValue As EmailReaderService.ws.ProductClassList03 = New EmailReaderService.ws.ProductClassList03()
        inValue.iProductClassID = iProductClassID
        inValue.bIsConnectableOnly = bIsConnectableOnly
        inValue.iProductTypeID = iProductTypeID
        inValue.iConnectionTypeID = iConnectionTypeID
        inValue.OrderingField = OrderingField
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductClassList2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Fetches one product class by ID together with its lookup data, returning the reply DataSet
    ''' as is.
    ''' </summary>
    Public Function ProductClassListWithLookupData(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassListWithLookupData
        Return MyBase.Channel.ProductClassListWithLookupData(iProductClassID, strDealerCode)
    End Function
    
    Public Function ProductClassListWithLookupDataAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassListWithLookupDataAsync
        Return MyBase.Channel.ProductClassListWithLookupDataAsync(iProductClassID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves product class changes and returns the DataSet from the reply, without altering
    ''' dsChanges here.
    ''' </summary>
    Public Function ProductClassSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassSave
        Return MyBase.Channel.ProductClassSave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductClassSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassSaveAsync
        Return MyBase.Channel.ProductClassSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a product class ID and dealer code and returns the country tax group DataSet from the
    ''' service.
    ''' </summary>
    Public Function ProductClassCountryTaxGroup(ByVal ProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassCountryTaxGroup
        Return MyBase.Channel.ProductClassCountryTaxGroup(ProductClassID, strDealerCode)
    End Function
    
    Public Function ProductClassCountryTaxGroupAsync(ByVal ProductClassID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassCountryTaxGroupAsync
        Return MyBase.Channel.ProductClassCountryTaxGroupAsync(ProductClassID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Delete returns a Boolean rather than a DataSet, unlike the department functions delete
    ''' above. The value is passed back without interpretation.
    ''' </summary>
    Public Function ProductClassDelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductClassDelete
        Return MyBase.Channel.ProductClassDelete(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductClassDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductClassDeleteAsync
        Return MyBase.Channel.ProductClassDeleteAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments and Boolean result as ProductClassDelete, but mapped to a separate contract
    ''' operation. Choosing between the two changes which server operation runs, not anything on
    ''' this side.
    ''' </summary>
    Public Function ProductClassDeletewithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductClassDeletewithTransaction
        Return MyBase.Channel.ProductClassDeletewithTransaction(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductClassDeletewithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductClassDeletewithTransactionAsync
        Return MyBase.Channel.ProductClassDeletewithTransactionAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes no arguments. An unreachable service or a fault surfaces as an exception from the
    ''' channel rather than as False, so callers probing availability must also catch exceptions.
    ''' </summary>
    Public Function CheckService() As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckService
        ' In VB, naming a method without parentheses still calls it, so this line invokes
        ' CheckService on the channel.
        Return MyBase.Channel.CheckService
    End Function
    
    Public Function CheckServiceAsync() As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckServiceAsync
        Return MyBase.Channel.CheckServiceAsync
    End Function
    
    ''' <summary>
    ''' Returns Object. Under Option Strict On, callers must convert the result explicitly before
    ''' using it as a more specific type.
    ''' </summary>
    Public Function DealerCode(ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.DealerCode
        Return MyBase.Channel.DealerCode(strDealerCode)
    End Function
    
    Public Function DealerCodeAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.DealerCodeAsync
        Return MyBase.Channel.DealerCodeAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Inside this method the parameter DealerCode hides the DealerCode function above, so the
    ''' value passed to the channel is the string argument.
    ''' </summary>
    Public Function ListChannelSaleProcess(ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListChannelSaleProcess
        Return MyBase.Channel.ListChannelSaleProcess(DealerCode)
    End Function
    
    Public Function ListChannelSaleProcessAsync(ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListChannelSaleProcessAsync
        Return MyBase.Channel.ListChannelSaleProcessAsync(DealerCode)
    End Function
    
    ''' <summary>
    ''' Lists company workflow lookup data for the dealer code. It is a single-argument
    ''' pass-through.
    ''' </summary>
    Public Function ListCompanyWorkflowLookup(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCompanyWorkflowLookup
        Return MyBase.Channel.ListCompanyWorkflowLookup(strDealerCode)
    End Function
    
    Public Function ListCompanyWorkflowLookupAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCompanyWorkflowLookupAsync
        Return MyBase.Channel.ListCompanyWorkflowLookupAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet ds and returns the reply DataSet. The argument is not changed by this
    ''' class.
    ''' </summary>
    Public Function ChannelSaleProcessUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ChannelSaleProcessUpdate
        Return MyBase.Channel.ChannelSaleProcessUpdate(ds, strDealerCode)
    End Function
    
    Public Function ChannelSaleProcessUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ChannelSaleProcessUpdateAsync
        Return MyBase.Channel.ChannelSaleProcessUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends campaign changes and returns the DataSet that the service replies with.
    ''' </summary>
    Public Function CampaignSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignSave
        Return MyBase.Channel.CampaignSave(dsChanges, strDealerCode)
    End Function
    
    Public Function CampaignSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignSaveAsync
        Return MyBase.Channel.CampaignSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists campaign codes for the given ID and dealer code.
    ''' </summary>
    Public Function CampaignCodeList(ByVal CampaignCodeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignCodeList
        Return MyBase.Channel.CampaignCodeList(CampaignCodeID, strDealerCode)
    End Function
    
    Public Function CampaignCodeListAsync(ByVal CampaignCodeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignCodeListAsync
        Return MyBase.Channel.CampaignCodeListAsync(CampaignCodeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four location-related Integers, all of the same type, precede the dealer code. Their order
    ''' must match the contract, because a swap still compiles.
    ''' </summary>
    Public Function BinBulkList(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BinBulkList
        Return MyBase.Channel.BinBulkList(ContainerID, LocationID, ContainerTypeID, SiteID, strDealerCode)
    End Function
    
    Public Function BinBulkListAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BinBulkListAsync
        Return MyBase.Channel.BinBulkListAsync(ContainerID, LocationID, ContainerTypeID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same four filters as BinBulkList plus ProductID, forwarded in that order to the in-stock
    ''' quantity variant.
    ''' </summary>
    Public Function BinBulkListWithInstockQty(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BinBulkListWithInstockQty
        Return MyBase.Channel.BinBulkListWithInstockQty(ContainerID, LocationID, ContainerTypeID, SiteID, ProductID, strDealerCode)
    End Function
    
    Public Function BinBulkListWithInstockQtyAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BinBulkListWithInstockQtyAsync
        Return MyBase.Channel.BinBulkListWithInstockQtyAsync(ContainerID, LocationID, ContainerTypeID, SiteID, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same four filters plus SaleORderID. The sale order ID sits in the fifth position, where
    ''' BinBulkListWithInstockQty takes a product ID, so mixing up the two methods would still
    ''' compile.
    ''' </summary>
    Public Function BinBulkListForDespatch(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal SaleORderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BinBulkListForDespatch
        Return MyBase.Channel.BinBulkListForDespatch(ContainerID, LocationID, ContainerTypeID, SiteID, SaleORderID, strDealerCode)
    End Function
    
    Public Function BinBulkListForDespatchAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal SaleORderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BinBulkListForDespatchAsync
        Return MyBase.Channel.BinBulkListForDespatchAsync(ContainerID, LocationID, ContainerTypeID, SiteID, SaleORderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet ds and dealer code to the bin update operation and returns the reply
    ''' DataSet.
    ''' </summary>
    Public Function BinBulkUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BinBulkUpdate
        Return MyBase.Channel.BinBulkUpdate(ds, strDealerCode)
    End Function
    
    Public Function BinBulkUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BinBulkUpdateAsync
        Return MyBase.Channel.BinBulkUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Filters by both ID and Name and passes both unchanged. How an empty Name or zero ID is
    ''' treated is decided by the service.
    ''' </summary>
    Public Function SuspendedReasonList(ByVal SuspendedReasonID As Integer, ByVal Name As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SuspendedReasonList
        Return MyBase.Channel.SuspendedReasonList(SuspendedReasonID, Name, strDealerCode)
    End Function
    
    Public Function SuspendedReasonListAsync(ByVal SuspendedReasonID As Integer, ByVal Name As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SuspendedReasonListAsync
        Return MyBase.Channel.SuspendedReasonListAsync(SuspendedReasonID, Name, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Update for suspended reasons, with the same DataSet-in, DataSet-out shape as BinBulkUpdate.
    ''' </summary>
    Public Function SuspendedReasonUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SuspendedReasonUpdate
        Return MyBase.Channel.SuspendedReasonUpdate(ds, strDealerCode)
    End Function
    
    Public Function SuspendedReasonUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SuspendedReasonUpdateAsync
        Return MyBase.Channel.SuspendedReasonUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes ID, field name and the bMandatory flag as given. No combination of filters is checked
    ''' or defaulted here.
    ''' </summary>
    Public Function LeadMandatoryFieldList(ByVal LeadMandatoryFieldID As Integer, ByVal FieldName As String, ByVal bMandatory As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadMandatoryFieldList
        Return MyBase.Channel.LeadMandatoryFieldList(LeadMandatoryFieldID, FieldName, bMandatory, strDealerCode)
    End Function
    
    Public Function LeadMandatoryFieldListAsync(ByVal LeadMandatoryFieldID As Integer, ByVal FieldName As String, ByVal bMandatory As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadMandatoryFieldListAsync
        Return MyBase.Channel.LeadMandatoryFieldListAsync(LeadMandatoryFieldID, FieldName, bMandatory, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, unlike LeadMandatoryFieldList, which also takes per-field
    ''' filters.
    ''' </summary>
    Public Function LeadMandatoryFieldListAll(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadMandatoryFieldListAll
        Return MyBase.Channel.LeadMandatoryFieldListAll(strDealerCode)
    End Function
    
    Public Function LeadMandatoryFieldListAllAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadMandatoryFieldListAllAsync
        Return MyBase.Channel.LeadMandatoryFieldListAllAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a lead ID and dealer code and returns the customer mandatory field DataSet from the
    ''' service, with no processing here.
    ''' </summary>
    Public Function GetCustomerMandatoryFieldsFromLead(ByVal LeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetCustomerMandatoryFieldsFromLead
        Return MyBase.Channel.GetCustomerMandatoryFieldsFromLead(LeadID, strDealerCode)
    End Function
End Class
