' Defines the request and response messages for six search operations of a SOAP service, using WCF
' message contract attributes that map each class to one wrapped SOAP envelope body. Each request
' class carries an authentication object as a SOAP header and its search filters as body elements,
' and the Order numbers fix the sequence in which those elements are written. Five responses carry
' their result as a byte array sent as base64 text, while SearchConnectionsResponse carries a
' DataSet. A caller fills a request through its full constructor, or field by field after the
' empty one, sends it, and then reads the single result field of the matching response. Option
' Strict and Option Explicit make implicit narrowing conversions, late binding and undeclared
' variables compile errors, so every assigned value must already match its field type.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' IsWrapped places every body member inside one element named by WrapperName in the wrapper
    ''' namespace, so on the wire the body is a single SearchConnectionsByte element and renaming
    ''' WrapperName changes it. DebuggerStepThrough makes the debugger step over these members.
    ''' EditorBrowsable Advanced hides the type from IntelliSense under default editor settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchConnectionsByteRequest
        
        ''' <summary>
        ''' MessageHeaderAttribute sends this object as a SOAP header rather than in the body. It
        ''' therefore sits outside the wrapper element, and the Order numbering of the body members
        ''' does not count it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Body elements are written in ascending Order, from 0 here up to 15 for DealerCode.
        ''' Renumbering a member or inserting a new one shifts the element sequence that the
        ''' receiving side reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        ''' <summary>
        ''' ConnectionReference, PhoneNumber and IMEI are three consecutive String parameters in the
        ''' full constructor. Swapping two of those arguments still compiles under Option Strict and
        ''' silently puts a filter value in the wrong element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IMEI As String
        
        ''' <summary>
        ''' Integer filters such as this one and SiteID default to 0 when left unset. This class
        ''' gives 0 no special meaning and sends it like any other value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ConnectionStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' A Boolean field defaults to False when left unset, and False is sent in the body like
        ''' any other value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public AllConnection As Boolean
        
        ''' <summary>
        ''' Without a Name setting, the body element takes the field's name exactly, so the spelling
        ''' sTarrifName is part of the message format. Correcting it here would rename the XML
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sTarrifName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sNote As String
        
        ''' <summary>
        ''' This field and dtDisconnectedDateTo form a date range. Each defaults to Date.MinValue
        ''' when unset. The field name's spelling carries into the element name in the same way as
        ''' sTarrifName.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        ''' <summary>
        ''' The spelling LogedInEmployeeID is also the element name, so it stays as written to keep
        ''' matching the other side of the exchange.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bOnlyDespatchedConnection As Boolean
        
        ''' <summary>
        ''' DealerCode is the last body member here, at Order 15. In SearchConnectionsRequest the
        ''' same field sits at Order 16 because SalePersonDealerManagerIDs takes 15.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its type default: Nothing for the header and the strings, 0 for
        ''' integers, False for booleans and Date.MinValue for dates. Fields can then be set one at
        ''' a time before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header plus all sixteen body values positionally, in the same sequence as
        ''' their Order numbers, and stores each unchanged. Nothing is validated, so a DateTo
        ''' earlier than DateFrom or an empty reference passes straight into the message.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String)
            MyBase.New
            ' Each parameter has the same name as its field. The Me qualifier makes the left side
            ' the field; without it, the assignment would write the parameter back to itself and
            ' leave the field at its default.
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
    ''' The reply is wrapped in a SearchConnectionsByteResponse element. This class declares no
    ''' header, so only the result body is read from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchConnectionsByteResponse
        
        ''' <summary>
        ''' When the XmlSerializer formats the message, XmlElementAttribute with base64Binary sends
        ''' the byte array as one base64 text element and decodes it back into bytes on receipt. The
        ''' content of those bytes is not interpreted anywhere in these classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SearchConnectionsByteResult() As Byte
        
        ''' <summary>
        ''' The result field stays Nothing until a reply is deserialized into the instance or the
        ''' field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so this stores the caller's array itself rather than a copy.
        ''' Later writes to that array are visible through the field.
        ''' </summary>
        Public Sub New(ByVal SearchConnectionsByteResult() As Byte)
            MyBase.New
            Me.SearchConnectionsByteResult = SearchConnectionsByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same eight body members, in the same Order, as
    ''' PACNumberPendingConnectionSearchForManagerRequest. The wrapper element name is the only
    ''' thing that tells the two messages apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProofPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProofPendingConnectionSearchForManagerRequest
        
        ''' <summary>
        ''' Travels as a SOAP header outside the wrapper, in the same way as the header on the other
        ''' request classes.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' The Hungarian-style prefixes are part of the element names. sConnectionReference here is
        ''' a different XML element from ConnectionReference in the SearchConnections requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sConnectionReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sPhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iConnectionStatusID As Integer
        
        ''' <summary>
        ''' XML element names are case-sensitive, so the mixed casing of iSiteiD is significant. An
        ''' element named iSiteID would be a different element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSiteiD As Integer
        
        ''' <summary>
        ''' sDealerName at Order 4 and DealerCode at Order 7 are separate String elements. Assigning
        ''' one value to the other compiles without warning.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public sDealerName As String
        
        ''' <summary>
        ''' Uses the same LogedIn spelling as the other requests, with an i prefix. Both the prefix
        ''' and the spelling carry into the element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iLogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sSaleOrderRef As String
        
        ''' <summary>
        ''' DealerCode closes the body at Order 7. The credit-check and connection-pending requests
        ''' add one more member after it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' After this constructor, the integer filters are 0 and the strings are Nothing until they
        ''' are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 7 after the header. Five of the eight body values are
        ''' Strings and two are Integers, so a misordered argument list still compiles and only
        ''' shows up as wrong filter values.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String)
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
    ''' Wraps the proof-pending search reply, whose single body member is a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProofPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProofPendingConnectionSearchForManagerResponse
        
        ''' <summary>
        ''' Sent as base64 text and decoded back into a byte array. The shape matches the other
        ''' byte-array results here, differing only in element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ProofPendingConnectionSearchForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given array rather than copying it.
        ''' </summary>
        Public Sub New(ByVal ProofPendingConnectionSearchForManagerResult() As Byte)
            MyBase.New
            Me.ProofPendingConnectionSearchForManagerResult = ProofPendingConnectionSearchForManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Identical in body layout to ProofPendingConnectionSearchForManagerRequest, so a filled
    ''' instance of one cannot be sent as the other. Only the type, and with it the wrapper name,
    ''' decides which operation the message targets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PACNumberPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PACNumberPendingConnectionSearchForManagerRequest
        
        ''' <summary>
        ''' Authentication is again carried as a header, outside the eight ordered body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sConnectionReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sPhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iConnectionStatusID As Integer
        
        ''' <summary>
        ''' Keeps the iSiteiD casing, which must stay identical to produce the same element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSiteiD As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public sDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iLogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sSaleOrderRef As String
        
        ''' <summary>
        ''' The last body member at Order 7. This request has no NetworkStatus element, unlike the
        ''' credit-check and connection-pending requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same nine arguments, in the same sequence, as the proof-pending constructor.
        ''' Code that builds one can be mirrored for the other by changing only the type.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String)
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
    ''' Wraps the PAC-number-pending search reply in its own response element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PACNumberPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PACNumberPendingConnectionSearchForManagerResponse
        
        ''' <summary>
        ''' The result arrives as a base64 element and is exposed as raw bytes for the caller to
        ''' decode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PACNumberPendingConnectionSearchForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array by reference.
        ''' </summary>
        Public Sub New(ByVal PACNumberPendingConnectionSearchForManagerResult() As Byte)
            MyBase.New
            Me.PACNumberPendingConnectionSearchForManagerResult = PACNumberPendingConnectionSearchForManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same first eight body members as the proof and PAC requests, plus NetworkStatus
    ''' at Order 8. Code written for those requests needs that extra value before it can build this
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreditCheckPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CreditCheckPendingConnectionSearchForManagerRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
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
        ''' Added after DealerCode at Order 8, so it is written last in the body. Left unset, it is
        ''' sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public NetworkStatus As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten parameters: the header, the eight shared filters, then NetworkStatus last. Adding a
        ''' parameter anywhere else would break positional calls that now compile.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer)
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
    ''' Wraps the credit-check-pending search reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreditCheckPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CreditCheckPendingConnectionSearchForManagerResponse
        
        ''' <summary>
        ''' A byte array sent as base64 text, in the same way as the other byte-array results.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CreditCheckPendingConnectionSearchForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's array.
        ''' </summary>
        Public Sub New(ByVal CreditCheckPendingConnectionSearchForManagerResult() As Byte)
            MyBase.New
            Me.CreditCheckPendingConnectionSearchForManagerResult = CreditCheckPendingConnectionSearchForManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has exactly the same members, types and Order numbers as
    ''' CreditCheckPendingConnectionSearchForManagerRequest, including NetworkStatus at Order 8.
    ''' Only the wrapper name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionPendingConnectionSearchForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionPendingConnectionSearchForManagerRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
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
        ''' Serialized last, after DealerCode. It defaults to 0 when the empty constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public NetworkStatus As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument sequence as the credit-check constructor: the header, eight filters, then
        ''' NetworkStatus.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer)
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
    ''' Wraps the connection-pending search reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionPendingConnectionSearchForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionPendingConnectionSearchForManagerResponse
        
        ''' <summary>
        ''' Decoded from base64 into bytes. Its meaning is left to the code that reads the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ConnectionPendingConnectionSearchForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference to the array without copying it.
        ''' </summary>
        Public Sub New(ByVal ConnectionPendingConnectionSearchForManagerResult() As Byte)
            MyBase.New
            Me.ConnectionPendingConnectionSearchForManagerResult = ConnectionPendingConnectionSearchForManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' A superset of SearchConnectionsByteRequest. Orders 0 to 14 match member for member, then
    ''' SalePersonDealerManagerIDs takes 15, DealerCode moves to 16 and bShowAll is added at 17,
    ''' giving eighteen body elements instead of sixteen.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnections", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchConnectionsRequest
        
        ''' <summary>
        ''' The authentication header, carried outside the eighteen ordered body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        ''' <summary>
        ''' Here ConnectionReference has no prefix, unlike sConnectionReference in the manager
        ''' searches, so the two names are separate elements.
        ''' </summary>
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
        
        ''' <summary>
        ''' This date range defaults to Date.MinValue at both ends when unset. These classes do not
        ''' check that the start of the range precedes the end.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bOnlyDespatchedConnection As Boolean
        
        ''' <summary>
        ''' Declared as a single String, so any list of IDs has to be packed into that one value.
        ''' Nothing here splits, trims or checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public SalePersonDealerManagerIDs As String
        
        ''' <summary>
        ''' At Order 16 here but at Order 15 in SearchConnectionsByteRequest, so the two requests
        ''' cannot share element positions beyond Order 14.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Boolean, sent as False unless a caller sets it. It is the last body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public bShowAll As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nineteen parameters: the header plus eighteen body values. A call copied from
        ''' SearchConnectionsByteRequest would pass DealerCode as the 17th argument, which here is
        ''' SalePersonDealerManagerIDs. Because both are Strings, only the missing bShowAll argument
        ''' would make the compiler reject the call.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean)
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
    ''' Unlike the other five responses, this one returns a DataSet instead of a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchConnectionsResponse
        
        ''' <summary>
        ''' The DataSet is carried as XML in the body and rebuilt into tables and rows on receipt,
        ''' so callers read tables directly rather than decoding bytes. It stays Nothing until a
        ''' reply fills it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SearchConnectionsResult As System.Data.DataSet
        
        ''' <summary>
        ''' Leaves SearchConnectionsResult as Nothing, so callers reading tables from it need a
        ''' filled instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference as is. Changes made to that DataSet later are visible
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal SearchConnectionsResult As System.Data.DataSet)
            MyBase.New
            Me.SearchConnectionsResult = SearchConnectionsResult
        End Sub
    End Class
    
End Namespace
