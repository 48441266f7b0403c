' Defines the wrapped SOAP message shapes exchanged with a web service for retail version lookups
' and for several connection searches, with one request class and one reply class per operation. A
' caller fills a request, either field by field after the empty constructor or all at once through
' the full constructor. The service model then writes the fields as child elements of the element
' named by WrapperName, in the sequence set by each Order value. Where a request has
' cCalritroAuthentication, that object travels in the SOAP header, not the body. Replies are read
' into the matching response class: search replies carry either a base64 byte array or a DataSet,
' and version replies carry a string plus sURL and bIsCompulsory. The classes share no state and
' need no call order beyond request then reply.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Reply message for the RetailLatestVersion call. Because IsWrapped is true, the service model
''' expects one RetailLatestVersionResponse element in the body, and its children map to the fields
''' below by name, namespace and Order. DebuggerStepThrough makes the debugger step over these
''' constructors instead of into them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailLatestVersionResponse
    
    ''' <summary>
    ''' Order 0 puts the result string first inside the wrapper. Order values fix the element
    ''' sequence on the wire, so renumbering them here without a matching change on the service side
    ''' would put elements out of the sequence the other end expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public RetailLatestVersionResult As String
    
    ''' <summary>
    ''' sURL and bIsCompulsory follow the result at Order 1 and 2, so one reply gives the caller the
    ''' result string, a URL and a flag together.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sURL As String
    
    ''' <summary>
    ''' As a Boolean this field always has a value, so a reply object built with the empty
    ''' constructor reports False here until it is filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bIsCompulsory As Boolean
    
    ''' <summary>
    ''' Leaves both strings as Nothing and bIsCompulsory as False; the fields are expected to be
    ''' filled afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the body Order, 0 to 2, and each is copied into the field of the same
    ''' name. Me is needed because each parameter hides the field it shares a name with.
    ''' </summary>
    Public Sub New(ByVal RetailLatestVersionResult As String, ByVal sURL As String, ByVal bIsCompulsory As Boolean)
        MyBase.New
        Me.RetailLatestVersionResult = RetailLatestVersionResult
        Me.sURL = sURL
        Me.bIsCompulsory = bIsCompulsory
    End Sub
End Class

''' <summary>
''' Request for RetailLatestVersionNew. The wrapper name drops the Request suffix that the class
''' name carries, so the element on the wire is RetailLatestVersionNew. Renaming the class would
''' leave the message unchanged, but editing WrapperName would change it. Unlike the search requests
''' below, this request has no authentication header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionNew", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailLatestVersionNewRequest
    
    ''' <summary>
    ''' sURL and bIsCompulsory go out at Order 0 and 1 and also appear in
    ''' RetailLatestVersionNewResponse, so the same two values travel out and back. The returned
    ''' copies live in the response object, not here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sURL As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bIsCompulsory As Boolean
    
    ''' <summary>
    ''' b64BitVersion is a Boolean, so leaving it unset sends False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public b64BitVersion As Boolean
    
    ''' <summary>
    ''' strDealerCode comes last at Order 3. This class passes whatever it holds to the serializer,
    ''' Nothing included, with no check.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Starts an empty request: both flags are False and both strings are Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments match body Order 0 to 3, so New(url, True, False, code) fills sURL, bIsCompulsory,
    ''' b64BitVersion and strDealerCode in that sequence. Swapping the two Boolean arguments still
    ''' compiles but sends the wrong flags, so named arguments are safer here.
    ''' </summary>
    Public Sub New(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal b64BitVersion As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.sURL = sURL
        Me.bIsCompulsory = bIsCompulsory
        Me.b64BitVersion = b64BitVersion
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for RetailLatestVersionNew. It has the same shape as RetailLatestVersionResponse but is
''' read from a RetailLatestVersionNewResponse wrapper, so the two classes cannot stand in for each
''' other.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionNewResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailLatestVersionNewResponse
    
    ''' <summary>
    ''' The result string comes first at Order 0, followed by the returned sURL and bIsCompulsory.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public RetailLatestVersionNewResult As String
    
    ''' <summary>
    ''' This field is separate from the request's sURL, so reading the request object after the call
    ''' shows only what was sent; the value that came back is here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sURL As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bIsCompulsory As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the three values in body Order, with Me separating each field from its same-named
    ''' parameter.
    ''' </summary>
    Public Sub New(ByVal RetailLatestVersionNewResult As String, ByVal sURL As String, ByVal bIsCompulsory As Boolean)
        MyBase.New
        Me.RetailLatestVersionNewResult = RetailLatestVersionNewResult
        Me.sURL = sURL
        Me.bIsCompulsory = bIsCompulsory
    End Sub
End Class

''' <summary>
''' Request for the SearchConnectionsByte search. EditorBrowsable Advanced hides the class from code
''' completion under default editor settings, but it stays public and usable. Credentials go in the
''' SOAP header, and the sixteen filter values go in the body at Order 0 to 15.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SearchConnectionsByteRequest
    
    ''' <summary>
    ''' MessageHeaderAttribute sends cCalritroAuthentication as a SOAP header in the service
    ''' namespace instead of as a body element. For that reason it has no Order and sits outside the
    ''' wrapper. The object is passed along as given, with no checks here.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Integer filters like this are written even when unset, as 0, because a value-type field
    ''' cannot be Nothing; this class gives 0 no special meaning.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer
    
    ''' <summary>
    ''' DateFrom and DateTo are Date values. If left unset, each holds Date.MinValue, and that value
    ''' is still written to the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public PhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IMEI As String
    
    ''' <summary>
    ''' ConnectionStatusID and SiteID are adjacent Integers at Order 6 and 7, so passing them in
    ''' swapped positions compiles without any warning.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' AllConnection is a Boolean at Order 8 and goes out as False unless set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public AllConnection As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String
    
    ''' <summary>
    ''' The disconnection range at Order 11 and 12 is separate from DateFrom and DateTo at Order 1
    ''' and 2. The field names also serve as element names on the wire, so they must stay exactly as
    ''' written.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date
    
    ''' <summary>
    ''' Element names are case sensitive in XML, so this field must keep its exact spelling to match
    ''' the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bOnlyDespatchedConnection As Boolean
    
    ''' <summary>
    ''' DealerCode closes the body at Order 15. SearchConnectionsRequest moves DealerCode to Order
    ''' 16 because it inserts SalePersonDealerManagerIDs ahead of it, so the two requests are not
    ''' interchangeable even for the fields they share.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves the header as Nothing, each Integer as 0, each Boolean as False, each Date at
    ''' Date.MinValue and each string as Nothing. Any filter a caller forgets to set is sent with
    ''' these values.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes seventeen parameters: the header first, then the sixteen body members in Order 0 to
    ''' 15. Several same-typed values sit next to each other, such as the two dates, three strings
    ''' and two Integers, so positional mistakes compile silently. Named arguments such as
    ''' PhoneNumber:= avoid that.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.ConnectionStatusID = ConnectionStatusID
        Me.SiteID = SiteID
        Me.AllConnection = AllConnection
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for SearchConnectionsByte, carrying a single byte array and nothing else. This class does
''' not define what the bytes encode, so decoding is left to the caller.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SearchConnectionsByteResponse
    
    ''' <summary>
    ''' DataType base64Binary tells the XmlSerializer to write and read the array as base64 text,
    ''' using four characters for every started group of three bytes. For example, a 10-byte result
    ''' travels as 16 characters including padding.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SearchConnectionsByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference itself without copying it, so later changes to the caller's array
    ''' show through this field.
    ''' </summary>
    Public Sub New(ByVal SearchConnectionsByteResult() As Byte)
        MyBase.New
        Me.SearchConnectionsByteResult = SearchConnectionsByteResult
    End Sub
End Class

''' <summary>
''' Request for ProofPendingConnectionSearchForManager: header credentials plus eight body filters
''' at Order 0 to 7. PACNumberPendingConnectionSearchForManagerRequest has the same field list and
''' differs only in WrapperName, so the wrapper is what tells the two messages apart.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProofPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProofPendingConnectionSearchForManagerRequest
    
    ''' <summary>
    ''' Same header placement as the other search requests: it travels outside the wrapper and has
    ''' no Order.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' sConnectionReference and sPhoneNumber are adjacent strings at Order 0 and 1, so the compiler
    ''' cannot catch a swap between them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sPhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iConnectionStatusID As Integer
    
    ''' <summary>
    ''' iSiteiD keeps its mixed casing because the element name on the wire is taken from it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSiteiD As Integer
    
    ''' <summary>
    ''' sDealerName at Order 4 and DealerCode at Order 7 are both strings and are sent as separate
    ''' elements. Filling one does not fill the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iLogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its default, including a Nothing header, so a caller using this
    ''' constructor must assign cCalritroAuthentication itself.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes nine parameters: the header, then body Order 0 to 7. iConnectionStatusID, iSiteiD and
    ''' iLogedInEmployeeID are all Integers, so their positions need care.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.sConnectionReference = sConnectionReference
        Me.sPhoneNumber = sPhoneNumber
        Me.iConnectionStatusID = iConnectionStatusID
        Me.iSiteiD = iSiteiD
        Me.sDealerName = sDealerName
        Me.iLogedInEmployeeID = iLogedInEmployeeID
        Me.sSaleOrderRef = sSaleOrderRef
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply holding one base64 byte array at Order 0 inside the
''' ProofPendingConnectionSearchForManagerResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProofPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProofPendingConnectionSearchForManagerResponse
    
    ''' <summary>
    ''' After the empty constructor this field is Nothing, so code that reads Length should test for
    ''' Nothing first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProofPendingConnectionSearchForManagerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ProofPendingConnectionSearchForManagerResult() As Byte)
        MyBase.New
        Me.ProofPendingConnectionSearchForManagerResult = ProofPendingConnectionSearchForManagerResult
    End Sub
End Class

''' <summary>
''' Takes the same nine constructor arguments and eight body members as the proof-pending request.
''' Only the wrapper name differs, so the two classes must not be swapped when building a call.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PACNumberPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PACNumberPendingConnectionSearchForManagerRequest
    
    ''' <summary>
    ''' Carried as a SOAP header, like the other authenticated requests.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sPhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSiteiD As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iLogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sSaleOrderRef As String
    
    ''' <summary>
    ''' DealerCode is the last body member here at Order 7, with nothing after it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the header and then the eight body values in Order 0 to 7 into their same-named
    ''' fields.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.sConnectionReference = sConnectionReference
        Me.sPhoneNumber = sPhoneNumber
        Me.iConnectionStatusID = iConnectionStatusID
        Me.iSiteiD = iSiteiD
        Me.sDealerName = sDealerName
        Me.iLogedInEmployeeID = iLogedInEmployeeID
        Me.sSaleOrderRef = sSaleOrderRef
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for the PAC number search, holding one byte array read from the
''' PACNumberPendingConnectionSearchForManagerResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PACNumberPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PACNumberPendingConnectionSearchForManagerResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PACNumberPendingConnectionSearchForManagerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given array reference; the bytes are not copied.
    ''' </summary>
    Public Sub New(ByVal PACNumberPendingConnectionSearchForManagerResult() As Byte)
        MyBase.New
        Me.PACNumberPendingConnectionSearchForManagerResult = PACNumberPendingConnectionSearchForManagerResult
    End Sub
End Class

''' <summary>
''' Request for CreditCheckPendingConnectionSearchForManager. It keeps the eight filters of the
''' proof and PAC requests and adds NetworkStatus, so its full constructor takes ten arguments,
''' header first.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreditCheckPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreditCheckPendingConnectionSearchForManagerRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sPhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSiteiD As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iLogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' NetworkStatus is appended at Order 8, which leaves Order 0 to 7 matching the shorter
    ''' requests. As an Integer, it is sent as 0 when unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public NetworkStatus As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Ten parameters: the header, then Order 0 to 8, with NetworkStatus last. Code adapted from
    ''' the nine-argument requests needs this final argument added.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.sConnectionReference = sConnectionReference
        Me.sPhoneNumber = sPhoneNumber
        Me.iConnectionStatusID = iConnectionStatusID
        Me.iSiteiD = iSiteiD
        Me.sDealerName = sDealerName
        Me.iLogedInEmployeeID = iLogedInEmployeeID
        Me.sSaleOrderRef = sSaleOrderRef
        Me.DealerCode = DealerCode
        Me.NetworkStatus = NetworkStatus
    End Sub
End Class

''' <summary>
''' Reply for the credit-check search: a single base64 byte array at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreditCheckPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreditCheckPendingConnectionSearchForManagerResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CreditCheckPendingConnectionSearchForManagerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the received array as is, without copying it.
    ''' </summary>
    Public Sub New(ByVal CreditCheckPendingConnectionSearchForManagerResult() As Byte)
        MyBase.New
        Me.CreditCheckPendingConnectionSearchForManagerResult = CreditCheckPendingConnectionSearchForManagerResult
    End Sub
End Class

''' <summary>
''' Request for ConnectionPendingConnectionSearchForManager. Its fields, Order values and
''' constructor match the credit-check request; only the wrapper name differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionPendingConnectionSearchForManagerRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sPhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSiteiD As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iLogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' NetworkStatus sits at Order 8 here too, after DealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public NetworkStatus As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same ten-argument order as the credit-check constructor, with the header first and
    ''' NetworkStatus last.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.sConnectionReference = sConnectionReference
        Me.sPhoneNumber = sPhoneNumber
        Me.iConnectionStatusID = iConnectionStatusID
        Me.iSiteiD = iSiteiD
        Me.sDealerName = sDealerName
        Me.iLogedInEmployeeID = iLogedInEmployeeID
        Me.sSaleOrderRef = sSaleOrderRef
        Me.DealerCode = DealerCode
        Me.NetworkStatus = NetworkStatus
    End Sub
End Class

''' <summary>
''' Reply for the connection-pending search: one base64 byte array inside its own wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionPendingConnectionSearchForManagerResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ConnectionPendingConnectionSearchForManagerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the array reference directly to the result field.
    ''' </summary>
    Public Sub New(ByVal ConnectionPendingConnectionSearchForManagerResult() As Byte)
        MyBase.New
        Me.ConnectionPendingConnectionSearchForManagerResult = ConnectionPendingConnectionSearchForManagerResult
    End Sub
End Class

''' <summary>
''' Broadest search request. It has the SearchConnectionsByte filters plus
''' SalePersonDealerManagerIDs and bShowAll, making eighteen body members at Order 0 to 17, and its
''' reply arrives as a DataSet instead of bytes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnections", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SearchConnectionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public PhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IMEI As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public AllConnection As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bOnlyDespatchedConnection As Boolean
    
    ''' <summary>
    ''' SalePersonDealerManagerIDs is a single string, so any set of IDs has to be packed into it by
    ''' the caller; this class does no splitting or joining.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public SalePersonDealerManagerIDs As String
    
    ''' <summary>
    ''' DealerCode moves to Order 16 here, one place later than in SearchConnectionsByteRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' bShowAll is the last body member at Order 17 and goes out as False unless set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' Leaves all nineteen values at their defaults, with the header as Nothing and bShowAll as
    ''' False.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes nineteen parameters: the header, then Order 0 to 17. Compared with
    ''' SearchConnectionsByteRequest, the new string SalePersonDealerManagerIDs sits before
    ''' DealerCode. Calls ported from that constructor must insert an argument there, not append
    ''' one, or DealerCode's value lands in the wrong field.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.ConnectionStatusID = ConnectionStatusID
        Me.SiteID = SiteID
        Me.AllConnection = AllConnection
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        Me.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        Me.DealerCode = DealerCode
        Me.bShowAll = bShowAll
    End Sub
End Class

''' <summary>
''' Reply whose only body member is a DataSet instead of a byte array, so the result arrives as
''' tables and rows.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SearchConnectionsResponse
    
    ''' <summary>
    ''' The DataSet is read from the element at Order 0. Its tables and columns are whatever the
    ''' reply contains, and this class does not check them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SearchConnectionsResult As Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given DataSet reference without copying it, so changes made through either
    ''' reference are visible through both.
    ''' </summary>
    Public Sub New(ByVal SearchConnectionsResult As Global.System.Data.DataSet)
        MyBase.New
        Me.SearchConnectionsResult = SearchConnectionsResult
    End Sub
End Class
