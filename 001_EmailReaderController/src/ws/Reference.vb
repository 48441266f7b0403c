' Defines the SOAP message shapes for ten operations in one web service namespace. Each operation
' has a request class, whose public fields become the wrapped body and in two cases also a header,
' and a response class that holds what the operation returns. A caller fills a request, usually
' through its full constructor. The System.ServiceModel runtime then writes the body fields in
' ascending Order inside an element named by WrapperName, and reads the reply back into the
' matching response class. Results come back either as a DataSet or as a byte array carried as
' base64 text. The classes hold no logic and share no state; each instance is a container for a
' single call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' Request for the connection search operation. Because IsWrapped is true, its seventeen body
    ''' fields are written inside one element named SearchConnectionsWithNetworkTrasactionID, while
    ''' the authentication field travels separately as a header. The EditorBrowsable Advanced
    ''' setting hides the class from default IntelliSense lists, and DebuggerStepThrough makes the
    ''' debugger step over its constructors.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsWithNetworkTrasactionID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SearchConnectionsWithNetworkTrasactionID
        
        ''' <summary>
        ''' Sent as a SOAP header in the service namespace rather than inside the body, so it takes
        ''' no Order value. Only this class and CustomerListForSaleWithAddressListRequest carry this
        ''' header; every other request here sends body fields only.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Order fixes where each element is written inside the wrapper. This class numbers its
        ''' fields 0 to 16 with no gaps. Changing a number moves the element, so the numbers must
        ''' keep matching the sequence the service expects, and any new field needs its own position
        ''' in that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IMEI As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ConnectionStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public AllConnection As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sTarrifName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sNote As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bOnlyDespatchedConnection As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public IsNetworkIntegTransaction As Boolean
        
        ''' <summary>
        ''' Leaves every field at its default: the header and the strings are Nothing, integers are
        ''' 0, booleans are False and dates are 1 January 0001. This lets an instance be created
        ''' first and filled field by field afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me is required because each
        ''' parameter shadows its field. The arguments run header first, then in the same sequence
        ''' as the Order numbers 0 to 16. Arguments of the same type can be swapped without a
        ''' compile error: passing the end date where DateFrom belongs sends the range reversed.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean)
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
            Me.IsNetworkIntegTransaction = IsNetworkIntegTransaction
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the connection search. The class name ends in 1, but the wrapper element it
    ''' reads is SearchConnectionsWithNetworkTrasactionIDResponse, and that element holds a single
    ''' body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsWithNetworkTrasactionIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchConnectionsWithNetworkTrasactionID1
        
        ''' <summary>
        ''' The DataSet the search returns. This member has no XmlElementAttribute, so its element
        ''' name comes from the field name alone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SearchConnectionsWithNetworkTrasactionIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as given; the DataSet is not copied, so the caller and this
        ''' object share one instance.
        ''' </summary>
        Public Sub New(ByVal SearchConnectionsWithNetworkTrasactionIDResult As System.Data.DataSet)
            MyBase.New
            Me.SearchConnectionsWithNetworkTrasactionIDResult = SearchConnectionsWithNetworkTrasactionIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for reference data. It sends an integer array and a dealer code in its body and
    ''' carries no authentication header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReferenceData", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetReferenceData
        
        ''' <summary>
        ''' DataType is an array, so unlike the scalar fields it can be Nothing. The parameterless
        ''' constructor leaves it that way until the caller assigns one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DataType() As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, not a copy. Any change the caller makes to the array
        ''' after construction, before the call is sent, appears in the outgoing message.
        ''' </summary>
        Public Sub New(ByVal DataType() As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.DataType = DataType
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReferenceDataResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetReferenceData1
        
        ''' <summary>
        ''' The XmlElementAttribute repeats the field's own name, so when the XmlSerializer formats
        ''' this member the element is still GetReferenceDataResult. If the field is renamed, the
        ''' attribute keeps the wire name unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("GetReferenceDataResult")>  _
        Public GetReferenceDataResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned DataSet by reference, the same way the search response does.
        ''' </summary>
        Public Sub New(ByVal GetReferenceDataResult As System.Data.DataSet)
            MyBase.New
            Me.GetReferenceDataResult = GetReferenceDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the handset and tariff matrix. It has eleven body fields, Order 0 to 10: seven
    ''' integers, two booleans and two strings. Only the two strings can be left out as Nothing;
    ''' every other field is always sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithGP", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleHandsetTariffMatrixByteListWithGPRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public ConnectionTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public BusinessTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ManufactureID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public bDisplayGP As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCurrencySymbol As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Like bDisplayGP, this Boolean defaults to False and is always written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public bAllowNonSaleStaffCommission As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order sequence. Seven of them are Integer and sit next to each
        ''' other, so passing NetworkID and ServiceProviderID in the wrong positions still compiles
        ''' but sends swapped ids.
        ''' </summary>
        Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean)
            MyBase.New
            Me.CountryID = CountryID
            Me.SiteID = SiteID
            Me.NetworkID = NetworkID
            Me.ServiceProviderID = ServiceProviderID
            Me.ConnectionTypeID = ConnectionTypeID
            Me.BusinessTypeID = BusinessTypeID
            Me.ManufactureID = ManufactureID
            Me.bDisplayGP = bDisplayGP
            Me.sCurrencySymbol = sCurrencySymbol
            Me.strDealerCode = strDealerCode
            Me.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithGPResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SaleHandsetTariffMatrixByteListWithGPResponse
        
        ''' <summary>
        ''' The matrix comes back as raw bytes encoded as base64 text. Base64 turns every 3 bytes
        ''' into 4 characters, so a 300-byte result arrives as 400 characters, and large results
        ''' grow by about a third on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleHandsetTariffMatrixByteListWithGPResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleHandsetTariffMatrixByteListWithGPResult() As Byte)
            MyBase.New
            Me.SaleHandsetTariffMatrixByteListWithGPResult = SaleHandsetTariffMatrixByteListWithGPResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request that uploads a file's contents together with a supplier id and a dealer code. The
    ''' reply comes back in ImportAndSaveANSFileResponse as a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveANSFile", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ImportAndSaveANSFileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public supplierID As Integer
        
        ''' <summary>
        ''' The file bytes are written as base64 text inside the body. A 30,000-byte file therefore
        ''' becomes 40,000 characters, which is the size that counts against any message size limit.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public data() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the byte array reference, not a copy. The caller should not reuse or change the
        ''' buffer until the call has been sent.
        ''' </summary>
        Public Sub New(ByVal supplierID As Integer, ByVal data() As Byte, ByVal dealerCode As String)
            MyBase.New
            Me.supplierID = supplierID
            Me.data = data
            Me.dealerCode = dealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveANSFileResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ImportAndSaveANSFileResponse
        
        ''' <summary>
        ''' Result of the import, returned as a DataSet with no explicit element name attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ImportAndSaveANSFileResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportAndSaveANSFileResult As System.Data.DataSet)
            MyBase.New
            Me.ImportAndSaveANSFileResult = ImportAndSaveANSFileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the login operation, with twelve body fields, Order 0 to 11. Unlike most classes
    ''' here it has no EditorBrowsable attribute, so it appears in the editor's member lists by
    ''' default.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLoginWithLocking", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EmployeeLoginWithLockingRequest
        
        ''' <summary>
        ''' The username and password are ordinary body elements at positions 0 and 1, not part of
        ''' the header that two other requests use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' employeeID, IsAccountLocked, serviceTimeOut and profileID are sent here and also appear
        ''' by the same names in EmployeeLoginWithLockingResponse. The values the caller sent and
        ''' the values that come back are therefore separate fields on separate objects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public employeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ApplicationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public MACAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public PublicIP As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public InternalIP As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' A Boolean, so it is always sent, as False when the caller does not set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public IsAccountLocked As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public serviceTimeOut As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public profileID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence. The three adjacent strings MACAddress, PublicIP
        ''' and InternalIP share a type and can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String, ByVal serviceTimeOut As Integer, ByVal profileID As Integer)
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
            Me.serviceTimeOut = serviceTimeOut
            Me.profileID = profileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the login operation. It holds five body members: the byte result first, then
    ''' the four values whose names repeat fields of the request.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLoginWithLockingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class EmployeeLoginWithLockingResponse
        
        ''' <summary>
        ''' The main login result as bytes, carried as base64 text like the other byte results in
        ''' this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public EmployeeLoginWithLockingResult() As Byte
        
        ''' <summary>
        ''' These four fields hold whatever the service returned. Callers must read them from this
        ''' object rather than assume the values they sent still apply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public employeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public IsAccountLocked As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public serviceTimeOut As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public profileID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence 0 to 4, with the byte result first.
        ''' </summary>
        Public Sub New(ByVal EmployeeLoginWithLockingResult() As Byte, ByVal employeeID As Integer, ByVal IsAccountLocked As Boolean, ByVal serviceTimeOut As Integer, ByVal profileID As Integer)
            MyBase.New
            Me.EmployeeLoginWithLockingResult = EmployeeLoginWithLockingResult
            Me.employeeID = employeeID
            Me.IsAccountLocked = IsAccountLocked
            Me.serviceTimeOut = serviceTimeOut
            Me.profileID = profileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the initial data load. It has five body fields, Order 0 to 4, and no header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteListOptimized", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InitDataByteListOptimizedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' The element is written as ApplicationId, while the login request spells its field
        ''' ApplicationID. Element names come from field names and XML names are case-sensitive, so
        ''' each spelling must stay as it is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ApplicationId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' A string field, so it can be Nothing when the parameterless constructor is used and the
        ''' caller never assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strMACAddress As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal strMACAddress As String)
            MyBase.New
            Me.EmployeeID = EmployeeID
            Me.SiteID = SiteID
            Me.ApplicationId = ApplicationId
            Me.strDealerCode = strDealerCode
            Me.strMACAddress = strMACAddress
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteListOptimizedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InitDataByteListOptimizedResponse
        
        ''' <summary>
        ''' The initial data returned as bytes, carried as base64 text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public InitDataByteListOptimizedResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal InitDataByteListOptimizedResult() As Byte)
            MyBase.New
            Me.InitDataByteListOptimizedResult = InitDataByteListOptimizedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the customer list with addresses. It carries the authentication header plus
    ''' three body fields.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithAddressList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CustomerListForSaleWithAddressListRequest
        
        ''' <summary>
        ''' The second use of the authentication header. It is written outside the body and takes no
        ''' Order value, as in the search request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' A Boolean body flag, always written and False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header argument comes first, then the body fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithAddressListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListForSaleWithAddressListResponse
        
        ''' <summary>
        ''' The customer list comes back as a DataSet rather than as bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListForSaleWithAddressListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListForSaleWithAddressListResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListForSaleWithAddressListResult = CustomerListForSaleWithAddressListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for customer proof and related data. It has the same three fields as
    ''' CustomerB2BOtherDataLoadRequest; the two differ only in their wrapper element name, and that
    ''' name is what selects the operation on the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerProofNOtherDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CustomerProofNOtherDataLoadRequest
        
        ''' <summary>
        ''' The integer ids in this request are always sent, as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.iEmployeeID = iEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerProofNOtherDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerProofNOtherDataLoadResponse
        
        ''' <summary>
        ''' The result as bytes, carried as base64 text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerProofNOtherDataLoadResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerProofNOtherDataLoadResult() As Byte)
            MyBase.New
            Me.CustomerProofNOtherDataLoadResult = CustomerProofNOtherDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for customer B2B data. Its fields match CustomerProofNOtherDataLoadRequest field for
    ''' field; only the wrapper name CustomerB2BOtherDataLoad tells the two operations apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BOtherDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerB2BOtherDataLoadRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two integer parameters are adjacent, so passing the employee id as the customer id
        ''' compiles without complaint.
        ''' </summary>
        Public Sub New(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.iEmployeeID = iEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BOtherDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CustomerB2BOtherDataLoadResponse
        
        ''' <summary>
        ''' The result as bytes, carried as base64 text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerB2BOtherDataLoadResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerB2BOtherDataLoadResult() As Byte)
            MyBase.New
            Me.CustomerB2BOtherDataLoadResult = CustomerB2BOtherDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for inventory data for a set of products at one site. It has three body fields and
    ''' no header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteListByProducts", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InventoryByteListByProductsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' The product ids travel as one string rather than an array, unlike DataType in
        ''' GetReferenceData. Building that string correctly is the caller's job before the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strProductIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence. The two strings are adjacent and can be swapped
        ''' without a compile error.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal DealerCode As String)
            MyBase.New
            Me.SiteID = SiteID
            Me.strProductIDs = strProductIDs
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteListByProductsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class InventoryByteListByProductsResponse
        
        ''' <summary>
        ''' The inventory result as bytes. Every 3 bytes become 4 base64 characters on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public InventoryByteListByProductsResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned byte array reference as given, without copying it.
        ''' </summary>
        Public Sub New(ByVal InventoryByteListByProductsResult() As Byte)
            MyBase.New
            Me.InventoryByteListByProductsResult = InventoryByteListByProductsResult
        End Sub
    End Class
    
End Namespace
