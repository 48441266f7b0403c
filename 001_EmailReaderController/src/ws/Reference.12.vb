' Defines the request and response message shapes for nine operations of the wsMain SOAP service,
' as one pair of classes per operation whose public fields map directly onto the wire message.
' Each request sends a cCalritroAuthentication object as a SOAP header, then its search or lookup
' values as body elements in the sequence set by each Order number, all inside a wrapper element
' named after the operation. Each response carries a single DataSet as its only body member. The
' classes hold no logic. A caller fills a request either through the full constructor or field by
' field after the empty one, and reads the DataSet field of the matching response class.
Option Strict On
Option Explicit On

Imports System
Imports System.Data

Namespace ws
    
    ''' <summary>
    ''' Request message for DealerConnectionSearchWithEmployee. IsWrapped:=True places all body
    ''' members inside one element named by WrapperName in the wsMain namespace, so changing
    ''' WrapperName or WrapperNamespace alters the XML sent even when no field changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchWithEmployee", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerConnectionSearchWithEmployeeRequest
        
        ''' <summary>
        ''' Sent as a SOAP header rather than in the body, so it has no Order value and is not among
        ''' the 17 body members that follow. Every request class in this namespace declares this
        ''' same header field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Order values fix the element sequence inside the wrapper. Here they run from 0 for
        ''' ServiceProviderID to 16 for bShowAll, which matches both the field order in the source
        ''' and the parameter order of the full constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        ''' <summary>
        ''' DateFrom and DateTo are Date structures, so they have no Nothing state. After the empty
        ''' constructor they hold Date's default of midnight on 1 January of year 1 until assigned.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public SalePersonDealerManagerIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public bShowAll As Boolean
        
        ''' <summary>
        ''' The empty constructor leaves the header Nothing and each body member at its type
        ''' default: 0, False, the minimum Date, or Nothing for strings. The public fields can then
        ''' be set one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The full constructor takes the header first and then each body member in Order sequence,
        ''' 18 parameters in all. It copies each argument into its field without any check. Eight of
        ''' the parameters are String, four are Integer and four are Date, so two arguments of the
        ''' same type passed in the wrong place still compile.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean)
            ' Each parameter shadows the field of the same name. Without the Me. qualifiers on the
            ' lines below, each assignment would write a parameter back to itself and leave the
            ' field at its default.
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
            Me.EmployeeID = EmployeeID
            Me.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
            Me.strDealerCode = strDealerCode
            Me.bShowAll = bShowAll
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for DealerConnectionSearchWithEmployee. Its wrapper, named with a Response
    ''' suffix, holds one body member and no header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchWithEmployeeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerConnectionSearchWithEmployeeResponse
        
        ''' <summary>
        ''' The result comes back as an untyped DataSet. Its tables and columns are not declared
        ''' here, so readers find them by name or index at run time.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerConnectionSearchWithEmployeeResult As System.Data.DataSet
        
        ''' <summary>
        ''' The empty constructor leaves the result Nothing until the field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the DataSet reference it is given to the result field.
        ''' </summary>
        Public Sub New(ByVal DealerConnectionSearchWithEmployeeResult As System.Data.DataSet)
            MyBase.New
            Me.DealerConnectionSearchWithEmployeeResult = DealerConnectionSearchWithEmployeeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DealerConnectionSearch. Its first 13 body members, Order 0 through 12, match the
    ''' with-employee request name for name. It then ends with bOnlyDespatchedConnection at Order 13
    ''' and strDealerCode at Order 14, giving 15 body members and no EmployeeID,
    ''' SalePersonDealerManagerIDs or bShowAll.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerConnectionSearchRequest
        
        ''' <summary>
        ''' The same authentication header as the other requests here, kept outside the body and
        ''' outside the Order numbering.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' ServiceProviderID opens the body at Order 0, as it does in both other search requests in
        ''' this namespace.
        ''' </summary>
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
        ''' DealerID at Order 6 matches its slot in the with-employee request. The view search
        ''' request puts ConnectionStatusID in that slot instead.
        ''' </summary>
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
        ''' bOnlyDespatchedConnection takes the Order 13 slot that EmployeeID fills in the
        ''' with-employee request, so the two bodies differ from this position onward.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public bOnlyDespatchedConnection As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty constructor starts all 15 body members at their type defaults, as described
        ''' for the other search request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the header-then-Order sequence. The four Date parameters are
        ''' positional, so passing DateTo's value first compiles without error and sends the
        ''' reversed range.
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
    ''' Response wrapper for DealerConnectionSearch, holding one DataSet at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerConnectionSearchResponse
        
        ''' <summary>
        ''' The single result member. A response built with the empty constructor has it Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerConnectionSearchResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given DataSet reference to the result field.
        ''' </summary>
        Public Sub New(ByVal DealerConnectionSearchResult As System.Data.DataSet)
            MyBase.New
            Me.DealerConnectionSearchResult = DealerConnectionSearchResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ListConnectionDetail. After the header it sends only ConnectionID at Order 0 and
    ''' strDealerCode at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListConnectionDetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ListConnectionDetailRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' An Integer, so an unset ConnectionID holds 0 rather than being absent from the object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the header, then ConnectionID, then strDealerCode, matching Order 0
        ''' and 1.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ConnectionID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.ConnectionID = ConnectionID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for ListConnectionDetail with its single DataSet body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListConnectionDetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ListConnectionDetailResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ListConnectionDetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the supplied DataSet reference as the result.
        ''' </summary>
        Public Sub New(ByVal ListConnectionDetailResult As System.Data.DataSet)
            MyBase.New
            Me.ListConnectionDetailResult = ListConnectionDetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ConnectionList. It has the same two-member body shape as ListConnectionDetail,
    ''' with iSaleOrderID where that request has ConnectionID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionListRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' iSaleOrderID is the lookup key at Order 0 and holds 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSaleOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header, then iSaleOrderID, then strDealerCode. The assignments below map each argument
        ''' to its same-named field one for one.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iSaleOrderID = iSaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for ConnectionList carrying one DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionListResponse
        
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
    ''' Request for ConnectionListForCustomer. Its body holds CustomerID, SaleOrderID,
    ''' ExcludeSaleOrder and strDealerCode at Order 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListForCustomer", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionListForCustomerRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' CustomerID and SaleOrderID are both Integer and sit at Order 0 and 1, so their values
        ''' are told apart only by element name and position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SaleOrderID As Integer
        
        ''' <summary>
        ''' ExcludeSaleOrder is a plain Boolean sent beside SaleOrderID. This class carries the flag
        ''' but does not relate it to the ID in any way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ExcludeSaleOrder As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five parameters: the header and the four body members in Order sequence. For example,
        ''' New(auth, 7, 42, True, code) sets CustomerID to 7 and SaleOrderID to 42; swapping 7 and
        ''' 42 still compiles.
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
    ''' Response wrapper for ConnectionListForCustomer with a single DataSet result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListForCustomerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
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
    ''' Request for ConnectionListByConnectionID. It carries both iSaleOrderID at Order 0 and
    ''' iConnectionID at Order 1 ahead of strDealerCode at Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListByConnectionID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionListByConnectionIDRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSaleOrderID As Integer
        
        ''' <summary>
        ''' iConnectionID follows iSaleOrderID in the body. Both are Integer and both default to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iConnectionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Integer parameters are adjacent. New(auth, 10, 20, code) sets iSaleOrderID to 10
        ''' and iConnectionID to 20, so reversing them compiles but places each ID in the other's
        ''' element.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iSaleOrderID = iSaleOrderID
            Me.iConnectionID = iConnectionID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for ConnectionListByConnectionID holding one DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListByConnectionIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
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
    ''' Request for ConnectionComponentList, keyed by iConnectionID at Order 0 with strDealerCode at
    ''' Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionComponentList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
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
        ''' Copies the header, connection ID and dealer code into their fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iConnectionID = iConnectionID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for ConnectionComponentList carrying one DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionComponentListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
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
    ''' Request for ConnectionViewList. Its body has iConnectionID, then bUseDealerPriceAsCost, then
    ''' strDealerCode at Order 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionViewListRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iConnectionID As Integer
        
        ''' <summary>
        ''' This is the only request here with this flag. An instance built with the empty
        ''' constructor holds False until it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bUseDealerPriceAsCost As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header comes first, then the three body members. The Boolean sits between the
        ''' Integer ID and the String dealer code, matching its Order value of 1.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iConnectionID = iConnectionID
            Me.bUseDealerPriceAsCost = bUseDealerPriceAsCost
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for ConnectionViewList with one DataSet result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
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
    ''' Request for ConnectionViewSearch, with 17 body members at Order 0 to 16. The first six match
    ''' the dealer search requests. From Order 6 it takes ConnectionStatusID where those take
    ''' DealerID, puts AllConnection at Order 8, adds sDealerName, sCustomerName and sPostCode, and
    ''' names its dealer code field DealerCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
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
        ''' ConnectionStatusID fills the Order 6 slot that DealerID holds in the dealer search
        ''' requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ConnectionStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' AllConnection is a Boolean at Order 8, so it holds False when left unset.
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
        ''' Here the dealer name sits at Order 13 as sDealerName, unlike the strDealerName member of
        ''' the dealer search requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public sDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public sCustomerName As String
        
        ''' <summary>
        ''' sPostCode is a free String, and nothing in this class checks its format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public sPostCode As String
        
        ''' <summary>
        ''' The element name is DealerCode, not strDealerCode as in every other request here,
        ''' because the element takes the field name. Code that sets the dealer code on several
        ''' request types must use this name for this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eighteen parameters: the header plus 17 body members in Order sequence. Nine of them are
        ''' String, so an argument shifted by one position among the string run still compiles and
        ''' lands in the wrong element.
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
    ''' Response wrapper for ConnectionViewSearch, holding its one DataSet at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionViewSearchResponse
        
        ''' <summary>
        ''' This field holds the search result. A response created through the empty constructor has
        ''' it Nothing, so readers should test it before reading tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionViewSearchResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the supplied DataSet reference, which completes the last response shape in this
        ''' namespace.
        ''' </summary>
        Public Sub New(ByVal ConnectionViewSearchResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionViewSearchResult = ConnectionViewSearchResult
        End Sub
    End Class
End Namespace
