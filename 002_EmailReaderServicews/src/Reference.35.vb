' Defines the request and reply message shapes for a SOAP service. Each operation has a request
' class whose public fields become the message body, and a reply class whose fields are filled
' from the answer. A caller fills a request through its full constructor and sends it to the
' service, then reads the reply fields. The MessageContract attributes decide how each object is
' written to XML and read back. Some requests also carry a cCalritroAuthentication value as a SOAP
' header, while the rest send only body data; every body field uses the same service namespace,
' and its Order fixes where it sits inside the wrapper element.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' With IsWrapped set, all body fields go inside one element named by WrapperName in
''' WrapperNamespace, and the class name itself never reaches the wire. For example, New
''' EmployeeRoleRequest(auth, 42, "D1") sends auth as a header and a body element EmployeeRole
''' holding EmployeeID 42 and then strDealerCode D1. DebuggerStepThrough makes the debugger step
''' over these members, and EditorBrowsable Advanced keeps the class out of default IntelliSense
''' lists.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeRole", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeRoleRequest
    
    ''' <summary>
    ''' This member travels as a SOAP header, not inside the EmployeeRole wrapper. That is why
    ''' it has no Order and why its position among the fields does not matter. The same holds
    ''' for every cCalritroAuthentication member below.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' No Name is given, so the XML element takes the field name; renaming this field renames the
    ''' element the service receives. Order 0 puts it first inside the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' Elements are written in Order sequence, so changing these numbers changes the message layout
    ''' the service has to accept.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its default: Nothing for the header and the string, 0 for EmployeeID.
    ''' Whatever is not set afterwards goes out with those defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the wire layout: the header value first, then the body fields in Order
    ''' sequence.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        ' VB names are not case-sensitive and each parameter hides the field of the same name, so
        ' Me. is what sends the value to the field; without it the parameter would be assigned to
        ' itself.
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.EmployeeID = EmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for EmployeeRole: the result DataSet is its only body member, read from inside the
''' EmployeeRoleResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeRoleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeRoleResponse
    
    ''' <summary>
    ''' A DataSet writes itself as XML together with its schema, so the caller gets tables and
    ''' columns back without a typed class describing them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeRoleResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EmployeeRoleResult As System.Data.DataSet)
        MyBase.New
        Me.EmployeeRoleResult = EmployeeRoleResult
    End Sub
End Class

''' <summary>
''' Unlike EmployeeRoleRequest, this request has no cCalritroAuthentication header and sends only
''' its four body fields. The class has no Request suffix, and its reply class is
''' EmployeePwdSavewithNextloginFlage1, so the two are paired only through their wrapper names.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePwdSavewithNextloginFlage", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeePwdSavewithNextloginFlage
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public Password As String
    
    ''' <summary>
    ''' Third element, between Password and the dealer code; if it is never set, an unset Boolean
    ''' goes out as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bnextLogingFlage As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order mirrors the Order values 0 to 3, so a call reads in the same sequence as the
    ''' XML it produces.
    ''' </summary>
    Public Sub New(ByVal EmployeeID As Integer, ByVal Password As String, ByVal bnextLogingFlage As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.EmployeeID = EmployeeID
        Me.Password = Password
        Me.bnextLogingFlage = bnextLogingFlage
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The class name ends in 1, but the WrapperName EmployeePwdSavewithNextloginFlageResponse is what
''' is matched in the reply. Renaming the class therefore leaves the message unchanged, while
''' editing WrapperName would stop the reply from being recognised.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePwdSavewithNextloginFlageResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeePwdSavewithNextloginFlage1
    
    ''' <summary>
    ''' The operation's outcome comes back as a single Integer at Order 0. Nothing in this code
    ''' gives meaning to particular values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeePwdSavewithNextloginFlageResult As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EmployeePwdSavewithNextloginFlageResult As Integer)
        MyBase.New
        Me.EmployeePwdSavewithNextloginFlageResult = EmployeePwdSavewithNextloginFlageResult
    End Sub
End Class

''' <summary>
''' Carries the header plus three body fields. EmployeeFunctionListRequest has exactly the same
''' layout, so only WrapperName tells the two messages apart; copying one class to make the other
''' needs that attribute changed.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeMenuDataset", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeMenuDatasetRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ApplicationID As Integer
    
    ''' <summary>
    ''' Order 2 puts the dealer code last, after ApplicationID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the header and the three body values in wire order; the same Me. rule as in
    ''' EmployeeRoleRequest keeps each value from being assigned to its own parameter.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.EmployeeID = EmployeeID
        Me.ApplicationID = ApplicationID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for EmployeeMenuDataset, holding one DataSet read from the EmployeeMenuDatasetResponse
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeMenuDatasetResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeMenuDatasetResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeMenuDatasetResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EmployeeMenuDatasetResult As System.Data.DataSet)
        MyBase.New
        Me.EmployeeMenuDatasetResult = EmployeeMenuDatasetResult
    End Sub
End Class

''' <summary>
''' Same header and body layout as EmployeeMenuDatasetRequest, sent under the wrapper
''' EmployeeFunctionList instead.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeFunctionList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeFunctionListRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ApplicationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.EmployeeID = EmployeeID
        Me.ApplicationID = ApplicationID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for EmployeeFunctionList; as with the other DataSet replies, the caller finds the shape of
''' the data in the DataSet's own schema.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeFunctionListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeFunctionListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeFunctionListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EmployeeFunctionListResult As System.Data.DataSet)
        MyBase.New
        Me.EmployeeFunctionListResult = EmployeeFunctionListResult
    End Sub
End Class

''' <summary>
''' Neither this class nor EmployeeLoginResponse has EditorBrowsable Advanced, so both appear in
''' IntelliSense normally. No header is sent: all ten values go in the body, from username at Order
''' 0 to strDealerCode at Order 9.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLogin", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeLoginRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public employeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ApplicationID As Integer
    
    ''' <summary>
    ''' MACAddress, PublicIP and InternalIP are plain strings, and nothing here checks their format,
    ''' so whatever the caller passes is sent as given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public MACAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public PublicIP As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public InternalIP As String
    
    ''' <summary>
    ''' SiteID and IsAccountLocked come from the caller and travel at Orders 7 and 8. The reply has
    ''' no copy of either.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public IsAccountLocked As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments follow Order sequence. Several neighbours share a type: username and password
    ''' are both String, employeeID and ApplicationID are both Integer, and MACAddress, PublicIP and
    ''' InternalIP are all String. A call that swaps two of them compiles and sends each value in
    ''' the wrong element.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.username = username
        Me.password = password
        Me.employeeID = employeeID
        Me.ApplicationID = ApplicationID
        Me.MACAddress = MACAddress
        Me.PublicIP = PublicIP
        Me.InternalIP = InternalIP
        Me.SiteID = SiteID
        Me.IsAccountLocked = IsAccountLocked
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The reply holds two body members, so the caller gets an employee number back alongside the
''' Boolean outcome.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLoginResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeLoginResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeLoginResult As Boolean
    
    ''' <summary>
    ''' Filled from the reply at Order 1. This is separate from the employeeID the request sent, and
    ''' the caller reads it here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public employeeID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EmployeeLoginResult As Boolean, ByVal employeeID As Integer)
        MyBase.New
        Me.EmployeeLoginResult = EmployeeLoginResult
        Me.employeeID = employeeID
    End Sub
End Class

''' <summary>
''' Named without a Request suffix. Its reply class is AccessPermitedOverride1, and the two are
''' paired only through the wrapper names AccessPermitedOverride and AccessPermitedOverrideResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AccessPermitedOverride", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AccessPermitedOverride
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public FunctionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ApplicationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' bIsOverride is sent here, and AccessPermitedOverride1 has its own bIsOverride filled from
    ''' the reply. The caller reads the returned value there rather than this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public bIsOverride As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five arguments in Order sequence. The first three are all Integers, so mixing up FunctionID,
    ''' ApplicationID and EmployeeID at a call site compiles without complaint.
    ''' </summary>
    Public Sub New(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal bIsOverride As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.FunctionID = FunctionID
        Me.ApplicationID = ApplicationID
        Me.EmployeeID = EmployeeID
        Me.bIsOverride = bIsOverride
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The class name ends in 1, but the reply is recognised by the WrapperName
''' AccessPermitedOverrideResponse. It returns the Boolean result at Order 0 and bIsOverride at
''' Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AccessPermitedOverrideResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AccessPermitedOverride1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public AccessPermitedOverrideResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bIsOverride As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AccessPermitedOverrideResult As Boolean, ByVal bIsOverride As Boolean)
        MyBase.New
        Me.AccessPermitedOverrideResult = AccessPermitedOverrideResult
        Me.bIsOverride = bIsOverride
    End Sub
End Class

''' <summary>
''' Eight body fields and no header. Unlike the DataSet operations, the reply for this request is a
''' byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DataForLoadSaleByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public FunctionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ApplicationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public channelID As Integer
    
    ''' <summary>
    ''' The only Boolean among the body fields, at Order 4 between channelID and TPointSupplierID.
    ''' An unset value goes out as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public bVirtual As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public TPointSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five of the arguments are Integers, with the Boolean bVirtual in the middle. Swapping any
    ''' two Integers compiles and sends each value under the wrong element name.
    ''' </summary>
    Public Sub New(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal TPointSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.FunctionID = FunctionID
        Me.ApplicationID = ApplicationID
        Me.EmployeeID = EmployeeID
        Me.channelID = channelID
        Me.bVirtual = bVirtual
        Me.TPointSupplierID = TPointSupplierID
        Me.SiteID = SiteID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for DataForLoadSaleByteList: one byte array read from the DataForLoadSaleByteListResponse
''' wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DataForLoadSaleByteListResponse
    
    ''' <summary>
    ''' XmlElementAttribute with DataType base64Binary tells the XmlSerializer to write the whole
    ''' array as one base64 text element instead of one element per byte.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DataForLoadSaleByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DataForLoadSaleByteListResult() As Byte)
        MyBase.New
        Me.DataForLoadSaleByteListResult = DataForLoadSaleByteListResult
    End Sub
End Class

''' <summary>
''' The dealer code is the only thing sent. EmployeeImageListRequest has the same single-field
''' layout, so WrapperName is all that separates the two.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleCommonByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DataForLoadSaleCommonByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strDealerCode As String)
        MyBase.New
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleCommonByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DataForLoadSaleCommonByteListResponse
    
    ''' <summary>
    ''' Same base64Binary handling as DataForLoadSaleByteListResult: the bytes arrive as one base64
    ''' text element and are decoded into this array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DataForLoadSaleCommonByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DataForLoadSaleCommonByteListResult() As Byte)
        MyBase.New
        Me.DataForLoadSaleCommonByteListResult = DataForLoadSaleCommonByteListResult
    End Sub
End Class

''' <summary>
''' Like DataForLoadSaleCommonByteListRequest, it sends only strDealerCode, with no authentication
''' header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeImageList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeImageListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strDealerCode As String)
        MyBase.New
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeImageListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeImageListResponse
    
    ''' <summary>
    ''' Returned bytes are carried as base64 text in a single element. The same XmlElementAttribute
    ''' setting as the other byte replies decides this.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public EmployeeImageListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EmployeeImageListResult() As Byte)
        MyBase.New
        Me.EmployeeImageListResult = EmployeeImageListResult
    End Sub
End Class

''' <summary>
''' The secured requests from here on share one pattern: a cCalritroAuthentication header, one
''' selector or payload at Order 0, and strDealerCode at Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SecurityGroupList_SecureRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the header first and then iID and the dealer code. A Nothing header argument is stored
    ''' as Nothing like any other field.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iID = iID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for SecurityGroupList_Secure, holding one DataSet read from its response wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SecurityGroupList_SecureResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SecurityGroupList_SecureResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SecurityGroupList_SecureResult As System.Data.DataSet)
        MyBase.New
        Me.SecurityGroupList_SecureResult = SecurityGroupList_SecureResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupSave_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SecurityGroupSave_SecureRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' A whole DataSet is sent as the request body, written as XML with its schema. The reply gives
    ''' back only a Boolean, not the saved rows.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The DataSet is stored by reference, not copied, so changes the caller makes to it before the
    ''' message is sent end up in what is sent.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.dsChanges = dsChanges
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupSave_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SecurityGroupSave_SecureResponse
    
    ''' <summary>
    ''' Only a Boolean reports the outcome of the save; no other detail comes back in this reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SecurityGroupSave_SecureResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SecurityGroupSave_SecureResult As Boolean)
        MyBase.New
        Me.SecurityGroupSave_SecureResult = SecurityGroupSave_SecureResult
    End Sub
End Class

''' <summary>
''' Selects by iGroupID at Order 0. Otherwise it has the same layout as
''' SecurityGroupList_SecureRequest, and only WrapperName tells the two apart.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SecurityGroupRightsList_SecureRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iGroupID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Header first, then iGroupID and the dealer code in Order sequence.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iGroupID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iGroupID = iGroupID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for SecurityGroupRightsList_Secure; the returned DataSet describes its own tables through
''' its schema.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SecurityGroupRightsList_SecureResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SecurityGroupRightsList_SecureResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SecurityGroupRightsList_SecureResult As System.Data.DataSet)
        MyBase.New
        Me.SecurityGroupRightsList_SecureResult = SecurityGroupRightsList_SecureResult
    End Sub
End Class

''' <summary>
''' Same header and two-field body pattern as the other secured list requests, keyed by
''' iFunctionCategoryID and sent under the wrapper SecurityFunctionCategoryList_Secure.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityFunctionCategoryList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SecurityFunctionCategoryList_SecureRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iFunctionCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments match the wire layout: the authentication header, then iFunctionCategoryID at
    ''' Order 0 and strDealerCode at Order 1.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iFunctionCategoryID = iFunctionCategoryID
        Me.strDealerCode = strDealerCode
    End Sub
End Class
