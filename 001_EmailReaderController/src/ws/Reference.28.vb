' Defines the request and reply envelopes a client uses to call a SOAP service's employee, menu,
' login, sale-data and security-group operations. Each class maps one message onto XML: the class
' attribute names the wrapper element, MessageHeader fields go into the SOAP header, and
' MessageBody fields go into the body in their Order sequence. The classes come in pairs, a
' request whose wrapper name matches the operation and a reply whose wrapper ends in Response.
' Replies carry a DataSet, a Boolean, an Integer or a base64 byte array. The only state is public
' fields, set before sending or filled in when a reply arrives.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' Wraps the role-lookup request. IsWrapped True puts every body member inside one element with
    ''' this wrapper name and namespace, so the service matches the message by that element rather
    ''' than by the class name. DebuggerStepThrough makes the debugger skip over these members, and
    ''' EditorBrowsable Advanced can hide the class from basic code completion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeRole", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeeRoleRequest
        
        ''' <summary>
        ''' Sent as a SOAP header rather than inside the wrapped body, so it sits apart from the
        ''' operation arguments and is not counted in the body Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Order fixes where this element falls inside the wrapper. The service expects EmployeeID
        ''' first and strDealerCode second, so renumbering these values changes the XML layout the
        ''' service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' This reference field defaults to Nothing if never assigned, while the Integer field
        ''' above is sent as 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The parameterless constructor lets the messaging runtime create an empty instance and
        ''' then fill its fields from incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the matching field so a caller can build the whole message in
        ''' one expression; the header value comes first, followed by the body members in their
        ''' Order sequence.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Reply paired with EmployeeRoleRequest. Its wrapper element carries the Response suffix, and
    ''' that wrapper name, not the class name, is what the runtime matches against the incoming XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeRoleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeeRoleResponse
        
        ''' <summary>
        ''' Holds the whole reply payload as a DataSet, so callers get the role data as tables and
        ''' rows. It is Nothing if the reply body lacks this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeRoleResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used when building a reply object by hand, for example in tests; normal replies are
        ''' populated through the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal EmployeeRoleResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeeRoleResult = EmployeeRoleResult
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Request for saving a password together with a next-login flag. The class name equals the
    ''' wrapper name here, so the paired reply class needs a different name,
    ''' EmployeePwdSavewithNextloginFlage1. This request has no header field, so everything it sends
    ''' travels in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePwdSavewithNextloginFlage", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeePwdSavewithNextloginFlage
        
        ''' <summary>
        ''' First element in the wrapper (Order 0); the four body members here run from Order 0 to 3
        ''' with no gaps.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' Serialized as ordinary XML text in the body, at Order 1, between the employee ID and the
        ''' flag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' A Boolean value type, so it is always written, as False when the caller leaves it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bnextLogingFlage As Boolean
        
        ''' <summary>
        ''' Placed last at Order 3. Each request in this namespace that carries strDealerCode puts
        ''' it as the final body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows body Order, 0 to 3, so positional callers must pass the ID, the
        ''' password, the flag and then the dealer code.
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
    ''' Reply for the password save. Its wrapper EmployeePwdSavewithNextloginFlageResponse is what
    ''' appears on the wire. The trailing 1 in the class name only avoids clashing with the request
    ''' class, which already uses the plain name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePwdSavewithNextloginFlageResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeePwdSavewithNextloginFlage1
        
        ''' <summary>
        ''' The save operation returns a single Integer. Its meaning is set by the service, and this
        ''' code does not interpret it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeePwdSavewithNextloginFlageResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single result field; the parameterless constructor above is what the runtime
        ''' uses on receipt.
        ''' </summary>
        Public Sub New(ByVal EmployeePwdSavewithNextloginFlageResult As Integer)
            MyBase.New
            Me.EmployeePwdSavewithNextloginFlageResult = EmployeePwdSavewithNextloginFlageResult
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Menu request for one employee in one application. It has the same shape as
    ''' EmployeeFunctionListRequest, but a different wrapper name, so the two messages are not
    ''' interchangeable on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeMenuDataset", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeeMenuDatasetRequest
        
        ''' <summary>
        ''' Header field, as in EmployeeRoleRequest; this request and the function-list and
        ''' security-group requests declare it the same way.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Body members run EmployeeID (0), ApplicationID (1), strDealerCode (2).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' ApplicationID sits between the employee and the dealer code; both Integers are always
        ''' sent, as 0 if unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ApplicationID As Integer
        
        ''' <summary>
        ''' The final body member at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional order is header, employee, application, dealer code, so swapping the two
        ''' Integer arguments compiles without error but sends the wrong values.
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
    ''' Reply for the menu request, returning its data as one DataSet under the
    ''' EmployeeMenuDatasetResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeMenuDatasetResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeeMenuDatasetResponse
        
        ''' <summary>
        ''' Nothing when the reply omits the element; callers should check before reading tables.
        ''' </summary>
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
    ''' Function-list request with the same fields and order as the menu request; only the wrapper
    ''' name EmployeeFunctionList tells the service which operation is meant.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeFunctionList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeeFunctionListRequest
        
        ''' <summary>
        ''' Same header member as the other authenticated requests, sent outside the wrapped body.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same argument order as the menu request constructor: header, EmployeeID, ApplicationID,
        ''' strDealerCode.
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
    ''' Reply for the function list, with a single DataSet body member at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeFunctionListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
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
    ''' Login request. Unlike most classes here it has no EditorBrowsable attribute, so it shows in
    ''' ordinary code completion. It has no header member either, so all ten values go in the body,
    ''' Order 0 through 9.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLogin", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeLoginRequest
        
        ''' <summary>
        ''' username and password open the body at Orders 0 and 1 and are sent as plain XML text
        ''' elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' The lowercase employeeID is its own field name and becomes the element name, unlike
        ''' EmployeeID in the other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public employeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ApplicationID As Integer
        
        ''' <summary>
        ''' The three address fields take Orders 4 to 6; each is a String and defaults to Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public MACAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public PublicIP As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public InternalIP As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' Boolean at Order 8, always written, as False if unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public IsAccountLocked As Boolean
        
        ''' <summary>
        ''' Dealer code is last, at Order 9, as in the other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten positional arguments in body Order. Several neighbours share a type, such as the
        ''' three strings or the Integers employeeID, ApplicationID and SiteID, so a swapped
        ''' argument compiles but sends the wrong values.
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
    ''' Login reply. It carries two body members, so callers get both the Boolean outcome and an
    ''' employee ID from one message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLoginResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeLoginResponse
        
        ''' <summary>
        ''' First element at Order 0: the login outcome as a Boolean.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeLoginResult As Boolean
        
        ''' <summary>
        ''' Second element at Order 1. It is read from the reply separately from the request's
        ''' employeeID, so its value comes from the service.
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
    ''' Request for an access check with an override flag. As with the login pair, it has no
    ''' EditorBrowsable attribute, and its class name equals its wrapper name, which is why the
    ''' reply is named AccessPermitedOverride1.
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
        ''' The override flag goes out at Order 3 and also comes back in the reply, so the service
        ''' can return a changed value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bIsOverride As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches body Order 0 to 4: function, application, employee, flag, dealer
        ''' code.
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
    ''' Reply for the access check. The wrapper AccessPermitedOverrideResponse, not the class name,
    ''' is matched on receipt.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AccessPermitedOverrideResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class AccessPermitedOverride1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public AccessPermitedOverrideResult As Boolean
        
        ''' <summary>
        ''' The returned override flag. Callers that need the service's value must read it here, not
        ''' from the request object they sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsOverride As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Result first, then flag, matching Orders 0 and 1.
        ''' </summary>
        Public Sub New(ByVal AccessPermitedOverrideResult As Boolean, ByVal bIsOverride As Boolean)
            MyBase.New
            Me.AccessPermitedOverrideResult = AccessPermitedOverrideResult
            Me.bIsOverride = bIsOverride
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Sale-data request with eight body members and no header. It shares FunctionID, ApplicationID
    ''' and EmployeeID with the access-check request and adds channel, virtual-flag, supplier and
    ''' site values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DataForLoadSaleByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public FunctionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ApplicationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' channelID at Order 3 and the following fields extend the identifying triple at Orders 0
        ''' to 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public channelID As Integer
        
        ''' <summary>
        ''' Boolean at Order 4, always serialized, as False if unset.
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
        ''' Eight positional arguments in body Order. Six of them are Integers, so a misplaced value
        ''' compiles but changes what the service receives.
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
    ''' Reply for the sale-data request, returning raw bytes instead of a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DataForLoadSaleByteListResponse
        
        ''' <summary>
        ''' base64Binary tells the XmlSerializer to write the byte array as base64 text. The caller
        ''' gets the decoded bytes, and how to read them is left to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DataForLoadSaleByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given; the constructor does not copy the bytes.
        ''' </summary>
        Public Sub New(ByVal DataForLoadSaleByteListResult() As Byte)
            MyBase.New
            Me.DataForLoadSaleByteListResult = DataForLoadSaleByteListResult
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Common sale-data request whose only body member is the dealer code at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleCommonByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DataForLoadSaleCommonByteListRequest
        
        ''' <summary>
        ''' The single body element; Nothing here is still sent through the serializer and is not
        ''' rejected on the client side.
        ''' </summary>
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
    
    
    ''' <summary>
    ''' Reply for the common sale-data request. Its payload is also a base64 byte array, like the
    ''' sale-data reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleCommonByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DataForLoadSaleCommonByteListResponse
        
        ''' <summary>
        ''' Same two attributes as DataForLoadSaleByteListResponse but listed in the other order,
        ''' which makes no difference to how the field is serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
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
    ''' Image-list request whose only body member is the dealer code, like the common sale-data
    ''' request but under its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeImageList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeeImageListRequest
        
        ''' <summary>
        ''' The only body element, at Order 0.
        ''' </summary>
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
    
    
    ''' <summary>
    ''' Reply for the image list, with the result delivered as one byte array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeImageListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class EmployeeImageListResponse
        
        ''' <summary>
        ''' Encoded as base64 text in the XML and decoded back into bytes on receipt, so large image
        ''' data grows by about a third on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public EmployeeImageListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed array reference, so later changes to that array show through this
        ''' field.
        ''' </summary>
        Public Sub New(ByVal EmployeeImageListResult() As Byte)
            MyBase.New
            Me.EmployeeImageListResult = EmployeeImageListResult
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Security-group list request. It puts the same header member as the employee requests in
    ''' front of a group identifier and the dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SecurityGroupList_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The identifier sent at Order 0; the service gives it meaning, and 0 is what goes out if
        ''' it is left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Reply for the group list, with the result as a DataSet at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SecurityGroupList_SecureResponse
        
        ''' <summary>
        ''' Nothing if the reply lacks the element, otherwise the tables the service returned.
        ''' </summary>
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
    
    
    ''' <summary>
    ''' Save request for security groups. It sends a whole DataSet in the body, after the header
    ''' member, for the service to apply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupSave_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SecurityGroupSave_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The DataSet is serialized whole into the body at Order 0; whatever tables and rows the
        ''' caller puts here are what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order: header, change set, dealer code.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.dsChanges = dsChanges
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Reply for the group save, returning a single Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupSave_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SecurityGroupSave_SecureResponse
        
        ''' <summary>
        ''' A value type, so it reads False both when the service returns false and when the element
        ''' is absent.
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
    ''' Request for the rights of one security group, using the same header member and dealer code
    ''' as the other security requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SecurityGroupRightsList_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Group identifier at Order 0, followed by the dealer code at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iGroupID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iGroupID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iGroupID = iGroupID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Reply for the group-rights request, with the data in one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SecurityGroupRightsList_SecureResponse
        
        ''' <summary>
        ''' Nothing if the reply omits the element; otherwise it holds the DataSet the service
        ''' returned.
        ''' </summary>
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
    ''' Function-category request following the same header-plus-two-members pattern as the other
    ''' security-group requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityFunctionCategoryList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SecurityFunctionCategoryList_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Category identifier at Order 0; as an Integer it is always sent, with 0 when the caller
        ''' does not set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iFunctionCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order: header, category identifier, dealer code, matching the header and then
        ''' body Order.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iFunctionCategoryID = iFunctionCategoryID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
End Namespace
