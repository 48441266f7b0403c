' Message-contract classes describe the SOAP messages exchanged with a remote web service for
' despatch lookups, concurrency checks, purchase-order product searches, pending reserved
' purchase-order lists, discrepancy resolution and stock-taking reports. Each operation has a
' request class whose fields become wrapped body elements (and, for two lookup requests, an
' authentication header), and a response class holding the single result, or in one case a result
' plus a description. The classes carry no logic: each has an empty constructor for filling fields
' one at a time and a full constructor that copies its arguments into the same-named fields. The
' element names, wrapper names, shared namespace and Order values must all match what the service
' expects, so changing any of them changes the message on the wire.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchListBySaleOrderIDLockSaleOrderForDespatchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
Partial Public Class DespatchListBySaleOrderIDLockSaleOrderForDespatchResponse
    
    ''' <summary>
    ''' The result DataSet is the first element inside the wrapper element because of Order 0. The
    ''' field name doubles as the element name because no Name is given, so renaming the field
    ''' renames the XML element. This class lacks the EditorBrowsable Advanced attribute that the
    ''' other classes here carry, so it shows in ordinary editor member lists.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
    Public DespatchListBySaleOrderIDLockSaleOrderForDespatchResult As System.Data.DataSet
    
    ''' <summary>
    ''' Description follows the DataSet at Order 1, so this response returns a string alongside the
    ''' main result; after the empty constructor it stays Nothing until set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
    Public Description As String
    
    ''' <summary>
    ''' Leaves both fields Nothing, so code that builds the response this way must assign them
    ''' before use.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The Me qualifier is required because each parameter has the same name as its field; without
    ''' it each assignment would write the parameter back to itself and leave the field Nothing.
    ''' </summary>
    Public Sub New(ByVal DespatchListBySaleOrderIDLockSaleOrderForDespatchResult As System.Data.DataSet, ByVal Description As String)
        MyBase.New
        Me.DespatchListBySaleOrderIDLockSaleOrderForDespatchResult = DespatchListBySaleOrderIDLockSaleOrderForDespatchResult
        Me.Description = Description
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookups", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DespatchLoadLookupsRequest
    
    ''' <summary>
    ''' Sent as a SOAP header rather than inside the wrapper body, which is why it has no Order
    ''' value; only this request and the GetNextReference request in this file carry this header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' First body element at Order 0; a Boolean field left unset by the empty constructor is sent
    ''' as False, not omitted.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public blInitial As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iSaleID As Integer
    
    ''' <summary>
    ''' Holds a reference to the caller's DataSet, so changes made to that DataSet before the
    ''' message is serialized are what gets sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dsSaleLocal As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sFilter As String
    
    ''' <summary>
    ''' An Integer left unset defaults to 0, which is sent as an ordinary value; the type cannot
    ''' express "no site".
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iStockSiteID As Integer
    
    ''' <summary>
    ''' strDealerCode has the highest Order in this request, and the same holds for every request
    ''' class in this file.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the header first and then the body Order sequence, so the argument list
    ''' reads in the same order as the serialized message.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.blInitial = blInitial
        Me.iSaleID = iSaleID
        Me.dsSaleLocal = dsSaleLocal
        Me.sFilter = sFilter
        Me.iStockSiteID = iStockSiteID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookupsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DespatchLoadLookupsResponse
    
    ''' <summary>
    ''' The byte array is marked base64Binary, so the XmlSerializer writes it as base64 text inside
    ''' one element instead of one element per byte; the content of the bytes is not interpreted
    ''' here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public DespatchLoadLookupsResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference itself, so the caller and this response share the same bytes.
    ''' </summary>
    Public Sub New(ByVal DespatchLoadLookupsResult() As Byte)
        MyBase.New
        Me.DespatchLoadLookupsResult = DespatchLoadLookupsResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest
    
    ''' <summary>
    ''' Same header type and namespace as in DespatchLoadLookupsRequest, so one authentication
    ''' object can be assigned to both requests.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' The first five body members repeat DespatchLoadLookupsRequest in name, type and Order; the
    ''' extra site, workstation and object-type fields follow them, which pushes strDealerCode from
    ''' Order 5 to Order 9.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public blInitial As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iSaleID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dsSaleLocal As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sFilter As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iStockSiteID As Integer
    
    ''' <summary>
    ''' SiteID, iStockSiteID and iFulfillmentSiteID are three separate integers; nothing here links
    ''' or checks them, and each defaults to 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iFulfillmentSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public WorkStationID As Integer
    
    ''' <summary>
    ''' The same field name appears in ConcurrencyCheckGetLastUpdateRequest, where it is paired with
    ''' ObjectID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public ObjectTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes eleven positional arguments, and SiteID through ObjectTypeID are five consecutive
    ''' Integers, so swapping two of them compiles without complaint even under Option Strict; named
    ''' arguments such as SiteID:=... make call sites easier to check.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.blInitial = blInitial
        Me.iSaleID = iSaleID
        Me.dsSaleLocal = dsSaleLocal
        Me.sFilter = sFilter
        Me.iStockSiteID = iStockSiteID
        Me.SiteID = SiteID
        Me.iFulfillmentSiteID = iFulfillmentSiteID
        Me.WorkStationID = WorkStationID
        Me.ObjectTypeID = ObjectTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse
    
    ''' <summary>
    ''' Typed as an Object array, so under Option Strict a caller must cast each element explicitly
    ''' (CType or DirectCast) before using it as a specific type; a wrong cast fails at run time,
    ''' not at compile time.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult() As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given array reference as it is; a Nothing argument leaves the result Nothing.
    ''' </summary>
    Public Sub New(ByVal DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult() As Object)
        MyBase.New
        Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult = DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConcurrencyCheckGetLastUpdate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class ConcurrencyCheckGetLastUpdateRequest
    
    ''' <summary>
    ''' This request has no authentication header. ObjectTypeID and ObjectID together identify the
    ''' record whose last update is requested, and with the empty constructor both are 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ObjectTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ObjectID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The two Integer parameters are adjacent, so passing (ObjectID, ObjectTypeID) in reverse
    ''' order still compiles.
    ''' </summary>
    Public Sub New(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.ObjectTypeID = ObjectTypeID
        Me.ObjectID = ObjectID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConcurrencyCheckGetLastUpdateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class ConcurrencyCheckGetLastUpdateResponse
    
    ''' <summary>
    ''' The last-update value comes back as base64-encoded bytes, not as a date or number, so
    ''' callers must turn the bytes into whatever value they compare against.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public ConcurrencyCheckGetLastUpdateResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConcurrencyCheckGetLastUpdateResult() As Byte)
        MyBase.New
        Me.ConcurrencyCheckGetLastUpdateResult = ConcurrencyCheckGetLastUpdateResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderDetailProductSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class PurchaseOrderDetailProductSearchByteRequest
    
    ''' <summary>
    ''' The fourteen body members take Orders 0 through 13 without gaps; inserting a field means
    ''' renumbering everything after it to match the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public PurchaseOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public IssueSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public InvoiceSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DeliverySiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SupplierID As Integer
    
    ''' <summary>
    ''' Name, ProductCode, BarCode and SupplierProductCode are independent search strings; nothing
    ''' here decides how empty or Nothing values are treated.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public BarCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public ProductCategoryID As Integer
    
    ''' <summary>
    ''' ChannelIDs is one String rather than an array, so any list of channel IDs has to be packed
    ''' into text in whatever format the service reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public ChannelIDs As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public ProductDepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public SupplierProductCode As String
    
    ''' <summary>
    ''' SearchType is a plain Integer with no enum behind it in this code, so any value is accepted
    ''' here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public SearchType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Among the fourteen positional parameters, IssueSiteID through SupplierID are four
    ''' consecutive Integers and Name through BarCode three consecutive Strings, so transposed
    ''' arguments compile without error.
    ''' </summary>
    Public Sub New(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.PurchaseOrderID = PurchaseOrderID
        Me.IssueSiteID = IssueSiteID
        Me.InvoiceSiteID = InvoiceSiteID
        Me.DeliverySiteID = DeliverySiteID
        Me.SupplierID = SupplierID
        Me.Name = Name
        Me.ProductCode = ProductCode
        Me.BarCode = BarCode
        Me.ProductCategoryID = ProductCategoryID
        Me.ChannelIDs = ChannelIDs
        Me.ProductDepartmentID = ProductDepartmentID
        Me.SupplierProductCode = SupplierProductCode
        Me.SearchType = SearchType
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderDetailProductSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class PurchaseOrderDetailProductSearchByteResponse
    
    ''' <summary>
    ''' Search results come back as base64 bytes, not as a DataSet, so the caller must decode them
    ''' itself.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public PurchaseOrderDetailProductSearchByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PurchaseOrderDetailProductSearchByteResult() As Byte)
        MyBase.New
        Me.PurchaseOrderDetailProductSearchByteResult = PurchaseOrderDetailProductSearchByteResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchPendingReservedPOListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DespatchPendingReservedPOListByteRequest
    
    ''' <summary>
    ''' POReference is the only String filter in this request and comes first at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public POReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SupplierID As Integer
    
    ''' <summary>
    ''' Date is a value type, so the empty constructor leaves FromDate and ToDate at Date's default
    ''' value instead of Nothing, and that default is serialized like any other date.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public FromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ToDate As Date
    
    ''' <summary>
    ''' StatusID, SiteID and EmployeeID are plain Integers and default to 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public StatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' FromDate and ToDate are adjacent parameters of the same type, so passing them in reverse
    ''' compiles; nothing here checks that FromDate is not after ToDate.
    ''' </summary>
    Public Sub New(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.POReference = POReference
        Me.SupplierID = SupplierID
        Me.FromDate = FromDate
        Me.ToDate = ToDate
        Me.StatusID = StatusID
        Me.SiteID = SiteID
        Me.EmployeeID = EmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchPendingReservedPOListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DespatchPendingReservedPOListByteResponse
    
    ''' <summary>
    ''' The pending list is returned as base64 bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public DespatchPendingReservedPOListByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DespatchPendingReservedPOListByteResult() As Byte)
        MyBase.New
        Me.DespatchPendingReservedPOListByteResult = DespatchPendingReservedPOListByteResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DiscrepancyResolveWithTrackableItemCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DiscrepancyResolveWithTrackableItemCompressedRequest
    
    ''' <summary>
    ''' This request carries three DataSets plus the trackable item as a byte array, whereas
    ''' DiscrepancyResolveWithInventoryAudit passes trackable items as a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsDiscrepancy As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsInventory As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dsDiscrepancyDtl As System.Data.DataSet
    
    ''' <summary>
    ''' bytTrackableItem is sent as base64 text; its byte format is opaque to this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public bytTrackableItem() As Byte
    
    ''' <summary>
    ''' Order 4 makes the dealer code the last body element after the byte array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The three DataSet parameters come first and are interchangeable by type, so their order at
    ''' the call site decides which DataSet the service sees as discrepancy, inventory or detail.
    ''' </summary>
    Public Sub New(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal bytTrackableItem() As Byte, ByVal strDealerCode As String)
        MyBase.New
        Me.dsDiscrepancy = dsDiscrepancy
        Me.dsInventory = dsInventory
        Me.dsDiscrepancyDtl = dsDiscrepancyDtl
        Me.bytTrackableItem = bytTrackableItem
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DiscrepancyResolveWithTrackableItemCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DiscrepancyResolveWithTrackableItemCompressedResponse
    
    ''' <summary>
    ''' Unlike several responses here, the result is a DataSet rather than bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DiscrepancyResolveWithTrackableItemCompressedResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DiscrepancyResolveWithTrackableItemCompressedResult As System.Data.DataSet)
        MyBase.New
        Me.DiscrepancyResolveWithTrackableItemCompressedResult = DiscrepancyResolveWithTrackableItemCompressedResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DiscrepancyResolveWithInventoryAudit", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DiscrepancyResolveWithInventoryAudit
    
    ''' <summary>
    ''' This request class has no Request suffix; its class name matches its WrapperName, while its
    ''' response class uses a numeric suffix instead.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsDiscrepancy As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsInventory As System.Data.DataSet
    
    ''' <summary>
    ''' dsInventoryAudit takes Order 2, so dsDiscrepancyDtl sits at Order 3 here but at Order 2 in
    ''' the compressed request; the two contracts cannot be filled in by copying Order positions.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dsInventoryAudit As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public dsDiscrepancyDtl As System.Data.DataSet
    
    ''' <summary>
    ''' Trackable items travel here as a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dsTrackableItem As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five DataSet parameters in a row are all assignable to one another, so the argument order is
    ''' the only thing that maps each DataSet to its element.
    ''' </summary>
    Public Sub New(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.dsDiscrepancy = dsDiscrepancy
        Me.dsInventory = dsInventory
        Me.dsInventoryAudit = dsInventoryAudit
        Me.dsDiscrepancyDtl = dsDiscrepancyDtl
        Me.dsTrackableItem = dsTrackableItem
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DiscrepancyResolveWithInventoryAuditResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class DiscrepancyResolveWithInventoryAudit1
    
    ''' <summary>
    ''' The element name on the wire comes from WrapperName ending in Response, not from the class
    ''' name DiscrepancyResolveWithInventoryAudit1, so renaming the class does not change the
    ''' message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DiscrepancyResolveWithInventoryAuditResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the DataSet reference it receives; passing Nothing leaves the result Nothing.
    ''' </summary>
    Public Sub New(ByVal DiscrepancyResolveWithInventoryAuditResult As System.Data.DataSet)
        MyBase.New
        Me.DiscrepancyResolveWithInventoryAuditResult = DiscrepancyResolveWithInventoryAuditResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListStockTakingReport", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class ListStockTakingReportRequest
    
    ''' <summary>
    ''' SiteID, LocationID, DepartmentID and ProductCategoryID are Integer filters and default to 0
    ''' when set through the empty constructor.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LocationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ProductCategoryID As Integer
    
    ''' <summary>
    ''' WithReturnPool and ExcludeZero are Booleans, while IncludeProducts in between is an Integer,
    ''' so IncludeProducts can take values other than on and off.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public WithReturnPool As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IncludeProducts As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ExcludeZero As Boolean
    
    ''' <summary>
    ''' As in every request in this file, strDealerCode is the final body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter list mixes four Integers, a Boolean, an Integer and a Boolean, so confusing
    ''' IncludeProducts with a Boolean argument fails to compile under Option Strict, but reordering
    ''' the first four Integers does not.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal WithReturnPool As Boolean, ByVal IncludeProducts As Integer, ByVal ExcludeZero As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.LocationID = LocationID
        Me.DepartmentID = DepartmentID
        Me.ProductCategoryID = ProductCategoryID
        Me.WithReturnPool = WithReturnPool
        Me.IncludeProducts = IncludeProducts
        Me.ExcludeZero = ExcludeZero
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListStockTakingReportResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class ListStockTakingReportResponse
    
    ''' <summary>
    ''' The report comes back as a base64-encoded byte array, not as a DataSet, so callers decode it
    ''' themselves.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public ListStockTakingReportResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference unchanged.
    ''' </summary>
    Public Sub New(ByVal ListStockTakingReportResult() As Byte)
        MyBase.New
        Me.ListStockTakingReportResult = ListStockTakingReportResult
    End Sub
End Class
