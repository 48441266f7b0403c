' Defines the SOAP message shapes a client uses to call connection search and listing operations
' on a remote web service through WCF. Each operation has a request class and a response class,
' paired by wrapper name, such as ConnectionList and ConnectionListResponse. Every request carries
' a cCalritroAuthentication object as a SOAP header, plus its filter values as ordered body
' elements. Every response carries a single System.Data.DataSet. The classes hold data only: a
' caller fills a request, passes it through a proxy, and reads the DataSet from the matching
' response.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Request for the DealerConnectionSearchWithEmployee operation. IsWrapped:=true puts all seventeen
''' body fields inside one element named after the operation, in the shared service namespace. The
''' service must see that element name exactly, so changing WrapperName or WrapperNamespace stops
''' requests from matching the operation. DebuggerStepThrough makes the debugger step over these
''' members, and EditorBrowsable Advanced can hide the class from IntelliSense lists.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchWithEmployee", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DealerConnectionSearchWithEmployeeRequest
    
    ''' <summary>
    ''' MessageHeaderAttribute sends this object as a SOAP header, not in the body, so it sits
    ''' outside the wrapper element and has no Order. Every request class in this file carries the
    ''' same header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' The Order values run from 0 to 16 without gaps and set the order of elements in the body. A
    ''' field inserted or renumbered here changes the order the service receives them in, and
    ''' order-sensitive deserialization on the other side can then miss or default the out-of-place
    ''' values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date
    
    ''' <summary>
    ''' Date is a value type and can never be Nothing. An unset date filter is still sent, as the
    ''' default Date value, and how the service reads that default decides whether the filter
    ''' counts.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public PhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IMEI As String
    
    ''' <summary>
    ''' Integer fields left unset go out as 0, so the service sees the same 0 whether or not the
    ''' caller meant to filter by dealer.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public DealerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerName As String
    
    ''' <summary>
    ''' The element name comes from the field name, so this spelling is what goes on the wire.
    ''' Renaming the field in Visual Basic alone changes the element and the service stops matching
    ''' it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String
    
    ''' <summary>
    ''' This field and dtDisconnectedDateTo follow different spellings. Each name is tied to its own
    ''' element, so both must stay exactly as they are.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' One String rather than an array, so a caller with several IDs must pack them into a single
    ''' text value before sending.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public SalePersonDealerManagerIDs As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' bShowAll is the last body element, at Order 16. It is False unless set, the same as an
    ''' explicit False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' The parameterless constructor leaves every field at its default: Nothing for strings and the
    ''' header, 0 for integers, False for Booleans and the default Date. A caller can then set only
    ''' the filters it needs.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header first, then one argument for each body member in Order sequence, 0 to 16.
    ''' Because many arguments share a type (Integer, String, Date), swapping two adjacent ones
    ''' still compiles and silently sends the wrong filter; named arguments avoid this.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean)
        MyBase.New
        ' Assignment stores the caller's reference to the header object. Later changes to that
        ' object before the call is sent show up in this request.
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.DealerID = DealerID
        Me.SiteID = SiteID
        Me.strDealerName = strDealerName
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.EmployeeID = EmployeeID
        Me.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        Me.strDealerCode = strDealerCode
        Me.bShowAll = bShowAll
    End Sub
End Class

''' <summary>
''' Response paired with DealerConnectionSearchWithEmployeeRequest by wrapper name: the operation
''' name plus Response. The wrapper holds exactly one body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchWithEmployeeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DealerConnectionSearchWithEmployeeResponse
    
    ''' <summary>
    ''' The result arrives as a whole System.Data.DataSet. Its tables and columns are defined by the
    ''' service and are only known once the DataSet is read, so callers index tables and columns by
    ''' name or position at run time.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerConnectionSearchWithEmployeeResult As System.Data.DataSet
    
    ''' <summary>
    ''' Left with a Nothing result until the response is read into it or a caller sets the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets code build a response directly, for example in a test, without going through the
    ''' service.
    ''' </summary>
    Public Sub New(ByVal DealerConnectionSearchWithEmployeeResult As System.Data.DataSet)
        MyBase.New
        Me.DealerConnectionSearchWithEmployeeResult = DealerConnectionSearchWithEmployeeResult
    End Sub
End Class

''' <summary>
''' Request for DealerConnectionSearch. Through Order 12 it has the same fields in the same order as
''' the WithEmployee request. It then differs: bOnlyDespatchedConnection takes Order 13 and
''' strDealerCode Order 14. It has no EmployeeID, SalePersonDealerManagerIDs or bShowAll, so the two
''' requests cannot be swapped for each other.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DealerConnectionSearchRequest
    
    ''' <summary>
    ''' The header is independent of the body Order numbers here too, so adding or moving body
    ''' members never affects it.
    ''' </summary>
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
    Public DealerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date
    
    ''' <summary>
    ''' A plain Boolean with no unset state; leaving it False sends the same value as choosing
    ''' False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public bOnlyDespatchedConnection As Boolean
    
    ''' <summary>
    ''' strDealerCode is Order 14 here but Order 15 in the WithEmployee request. Code that copies
    ''' filters between the two types must go by field name, not position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order matches the body Order: header, then the thirteen shared filters, then
    ''' bOnlyDespatchedConnection and strDealerCode. That is sixteen arguments in all, against
    ''' eighteen for the WithEmployee constructor.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal bOnlyDespatchedConnection As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.DealerID = DealerID
        Me.SiteID = SiteID
        Me.strDealerName = strDealerName
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Paired with DealerConnectionSearchRequest. Its single result has the same DataSet type as the
''' WithEmployee response, but comes from a different operation, so its table layout may differ.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DealerConnectionSearchResponse
    
    ''' <summary>
    ''' Element name DealerConnectionSearchResult, at Order 0; renaming the field changes the
    ''' element the response is read from.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerConnectionSearchResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerConnectionSearchResult As System.Data.DataSet)
        MyBase.New
        Me.DealerConnectionSearchResult = DealerConnectionSearchResult
    End Sub
End Class

''' <summary>
''' Request for ListConnectionDetail: one connection identifier and a dealer code under the shared
''' authentication header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListConnectionDetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListConnectionDetailRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Integer, so leaving it unset sends 0 rather than omitting the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order is header, ConnectionID, strDealerCode, matching Order 0 and 1 after the
    ''' header.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ConnectionID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ConnectionID = ConnectionID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response to ListConnectionDetail; its only body element is the ListConnectionDetailResult
''' DataSet.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListConnectionDetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListConnectionDetailResponse
    
    ''' <summary>
    ''' The whole detail result comes back in this DataSet; an empty result shows up in its tables,
    ''' not as a distinct message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ListConnectionDetailResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ListConnectionDetailResult As System.Data.DataSet)
        MyBase.New
        Me.ListConnectionDetailResult = ListConnectionDetailResult
    End Sub
End Class

''' <summary>
''' Request for ConnectionList, filtered by a sale order identifier instead of a connection
''' identifier.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionListRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' The element name keeps the i prefix, iSaleOrderID. ConnectionListForCustomerRequest uses
    ''' SaleOrderID for a similar value, so the two fields are different elements on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iSaleOrderID = iSaleOrderID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response to ConnectionList, carrying one DataSet named ConnectionListResult.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionListResponse
    
    ''' <summary>
    ''' Set from the response body; stays Nothing until then.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConnectionListResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionListResult = ConnectionListResult
    End Sub
End Class

''' <summary>
''' Request for ConnectionListForCustomer, taking a customer identifier, a sale order identifier and
''' a Boolean switch about that sale order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListForCustomer", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionListForCustomerRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SaleOrderID As Integer
    
    ''' <summary>
    ''' ExcludeSaleOrder is sent with SaleOrderID in the same request; what the service does with
    ''' this pair is decided on its side. When unset, it goes as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ExcludeSaleOrder As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order 0 to 3 after the header. CustomerID and SaleOrderID are both Integer
    ''' and next to each other, so swapping them still compiles.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal ExcludeSaleOrder As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.SaleOrderID = SaleOrderID
        Me.ExcludeSaleOrder = ExcludeSaleOrder
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response to ConnectionListForCustomer; the single DataSet sits at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListForCustomerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionListForCustomerResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionListForCustomerResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConnectionListForCustomerResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionListForCustomerResult = ConnectionListForCustomerResult
    End Sub
End Class

''' <summary>
''' Request for ConnectionListByConnectionID, which sends both a sale order identifier and a
''' connection identifier.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListByConnectionID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionListByConnectionIDRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSaleOrderID As Integer
    
    ''' <summary>
    ''' iConnectionID is Order 1, after iSaleOrderID. Both are Integer, so the four-argument
    ''' constructor accepts them swapped without error.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iConnectionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iSaleOrderID = iSaleOrderID
        Me.iConnectionID = iConnectionID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response to ConnectionListByConnectionID, holding one DataSet.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListByConnectionIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionListByConnectionIDResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionListByConnectionIDResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConnectionListByConnectionIDResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionListByConnectionIDResult = ConnectionListByConnectionIDResult
    End Sub
End Class

''' <summary>
''' Request for ConnectionComponentList, keyed by a single connection identifier plus the dealer
''' code.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionComponentList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionComponentListRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iConnectionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The same three-argument shape as ConnectionListRequest, but the Integer here goes into the
    ''' iConnectionID element, not iSaleOrderID.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iConnectionID = iConnectionID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response to ConnectionComponentList; ConnectionComponentListResult is its only body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionComponentListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionComponentListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionComponentListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConnectionComponentListResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionComponentListResult = ConnectionComponentListResult
    End Sub
End Class

''' <summary>
''' Request for ConnectionViewList, which adds a Boolean after the connection identifier.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionViewListRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iConnectionID As Integer
    
    ''' <summary>
    ''' Sent at Order 1, between iConnectionID and strDealerCode. The constructor takes it in that
    ''' same middle position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bUseDealerPriceAsCost As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iConnectionID = iConnectionID
        Me.bUseDealerPriceAsCost = bUseDealerPriceAsCost
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response to ConnectionViewList, returning one DataSet.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionViewListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionViewListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConnectionViewListResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionViewListResult = ConnectionViewListResult
    End Sub
End Class

''' <summary>
''' Request for ConnectionViewSearch. It shares its first six body members with the dealer search
''' requests, but its later fields differ. It sends ConnectionStatusID where those send DealerID,
''' and adds AllConnection and customer and post code filters. It uses DealerCode, not
''' strDealerCode, so it writes a different element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionViewSearchRequest
    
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
    
    ''' <summary>
    ''' Order 6 here holds ConnectionStatusID. In the dealer search requests the same position holds
    ''' DealerID, so matching by position across these types mixes unrelated values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' AllConnection goes out as False unless set.
    ''' </summary>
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
    
    ''' <summary>
    ''' sDealerName, not strDealerName as in the dealer search requests. The element name follows
    ''' the field, so these are separate elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public sDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public sCustomerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public sPostCode As String
    
    ''' <summary>
    ''' DealerCode is the last body element, at Order 16. It is the only request field in this file
    ''' carrying the dealer code under a name other than strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eighteen arguments: the header, then all seventeen body members in Order 0 to 16. Runs of
    ''' same-typed Strings and Dates mean a misplaced argument compiles and sends the wrong filter.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal DealerCode As String)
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
        Me.sDealerName = sDealerName
        Me.sCustomerName = sCustomerName
        Me.sPostCode = sPostCode
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Response to ConnectionViewSearch, paired by its wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ConnectionViewSearchResponse
    
    ''' <summary>
    ''' The search result comes back as one DataSet. An empty search appears as tables inside it,
    ''' not as a missing element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionViewSearchResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result field directly; the argument is stored as given, Nothing included.
    ''' </summary>
    Public Sub New(ByVal ConnectionViewSearchResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionViewSearchResult = ConnectionViewSearchResult
    End Sub
End Class
