' Defines the messages exchanged with a remote SOAP service through System.ServiceModel. Each
' class is either a request, which carries the arguments of one operation, or a response, which
' carries that operation's single result. The wrapper element named in each
' MessageContractAttribute ties a class to its operation, and the class name does not; in the
' pairs shown, a response's wrapper is the request's wrapper plus a Response suffix. Callers fill
' a request, usually through its constructor, and its public fields are then serialized in their
' Order sequence. The reply is read into the matching response class, whose result is either a
' DataSet or raw bytes that the caller must interpret.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    ''' <summary>
    ''' This is the response body for the despatch-pending operation. IsWrapped encloses the single
    ''' member in an element named by WrapperName, so a reply only maps onto this class when that
    ''' name matches. DebuggerStepThrough makes the debugger step over this class's code, and
    ''' EditorBrowsable Advanced can hide it from IntelliSense listings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="DespatchPendingReservedPOListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class DespatchPendingReservedPOListByteResponse

        ''' <summary>
        ''' Order 0 makes this the first and only element inside the wrapper. DataType base64Binary
        ''' marks the element as base64 text, which is decoded into the array with no further
        ''' unpacking here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DespatchPendingReservedPOListByteResult As Byte()

        ''' <summary>
        ''' The parameterless constructor gives the serializer an empty instance whose field it sets
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given array reference as it is. Nothing is accepted and simply leaves the
        ''' field empty.
        ''' </summary>
        Public Sub New(ByVal DespatchPendingReservedPOListByteResult As Byte())
            MyBase.New
            Me.DespatchPendingReservedPOListByteResult = DespatchPendingReservedPOListByteResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for resolving a discrepancy where trackable items travel as bytes. The
    ''' inventory-audit request below sends them as a DataSet instead and adds an audit DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="DiscrepancyResolveWithTrackableItemCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class DiscrepancyResolveWithTrackableItemCompressedRequest

        ''' <summary>
        ''' No Name is given, so each field name doubles as its XML element name, and renaming a
        ''' field changes the wire contract. Order fixes the element sequence, 0 to 4, inside the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsDiscrepancy As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsInventory As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsDiscrepancyDtl As System.Data.DataSet

        ''' <summary>
        ''' Unlike the three DataSet members before it, this member travels as base64 text. Its
        ''' content is opaque to this contract and must already be in whatever byte form the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public bytTrackableItem As Byte()

        ''' <summary>
        ''' The dealer code is the last element, at Order 4, and closes the body after the binary
        ''' payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are assigned one to one with no checks, so a Nothing DataSet or string is
        ''' passed along unchanged. The parameter order matches the Order values, so positional
        ''' calls line up with the wire sequence.
        ''' </summary>
        Public Sub New(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal bytTrackableItem As Byte(), ByVal strDealerCode As String)
            MyBase.New
            Me.dsDiscrepancy = dsDiscrepancy
            Me.dsInventory = dsInventory
            Me.dsDiscrepancyDtl = dsDiscrepancyDtl
            Me.bytTrackableItem = bytTrackableItem
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the trackable-item resolve request. Its wrapper name is the request wrapper plus
    ''' Response, and that name is what pairs the two.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="DiscrepancyResolveWithTrackableItemCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class DiscrepancyResolveWithTrackableItemCompressedResponse

        ''' <summary>
        ''' The result arrives as a single DataSet. Nothing in this class constrains which tables
        ''' that DataSet holds, so callers must check what they receive.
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

    ''' <summary>
    ''' This request class is named after the operation itself, with no Request suffix. Its response
    ''' counterpart below reuses the name with a trailing 1, so go by WrapperName, not the class
    ''' name, to tell the two messages apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="DiscrepancyResolveWithInventoryAudit", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class DiscrepancyResolveWithInventoryAudit

        ''' <summary>
        ''' The first two members have the same names, types and Order values as in the
        ''' trackable-item request, so dsDiscrepancy and dsInventory can be filled the same way in
        ''' both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsDiscrepancy As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsInventory As System.Data.DataSet

        ''' <summary>
        ''' dsInventoryAudit sits at Order 2, which is where the trackable-item request puts
        ''' dsDiscrepancyDtl. Code that builds either message positionally must follow each class's
        ''' own order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsInventoryAudit As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dsDiscrepancyDtl As System.Data.DataSet

        ''' <summary>
        ''' Trackable items travel here as a DataSet at Order 4, not as the base64 bytes used by the
        ''' compressed variant.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dsTrackableItem As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes six arguments in the same sequence as the Order values 0 to 5 and stores each one
        ''' without checks.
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

    ''' <summary>
    ''' Response for the inventory-audit resolve. Its class name differs from the request class only
    ''' by the trailing 1, and WrapperName is what marks it as the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="DiscrepancyResolveWithInventoryAuditResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class DiscrepancyResolveWithInventoryAudit1

        ''' <summary>
        ''' The result DataSet is taken as received and left for callers to inspect.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DiscrepancyResolveWithInventoryAuditResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal DiscrepancyResolveWithInventoryAuditResult As System.Data.DataSet)
            MyBase.New
            Me.DiscrepancyResolveWithInventoryAuditResult = DiscrepancyResolveWithInventoryAuditResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for the stock-taking report. Every filter is a value type, so none can be left out:
    ''' unset fields are sent as 0 or False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="ListStockTakingReport", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class ListStockTakingReportRequest

        ''' <summary>
        ''' Integer IDs default to 0 when the parameterless constructor is used and nothing is
        ''' assigned. Whatever 0 means is decided by the service, not here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public LocationID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DepartmentID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ProductCategoryID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public WithReturnPool As Boolean

        ''' <summary>
        ''' IncludeProducts is an Integer, not a Boolean like its neighbours, so any integer value
        ''' passes through unchecked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IncludeProducts As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ExcludeZero As Boolean

        ''' <summary>
        ''' strDealerCode is the last element at Order 7. The same holds in the other requests here
        ''' except the channel search.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Argument order mirrors the Order values 0 to 7. Several parameters share a type (four
        ''' Integers, three of them adjacent, plus two Booleans), so swapping two of them compiles
        ''' silently and sends the wrong values; named arguments make such swaps visible.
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

    ''' <summary>
    ''' Reply for the stock-taking report, which comes back as bytes rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="ListStockTakingReportResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class ListStockTakingReportResponse

        ''' <summary>
        ''' The base64 text is decoded into this array. Any further format of the bytes is defined
        ''' by the service, not by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ListStockTakingReportResult As Byte()

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ListStockTakingReportResult As Byte())
            MyBase.New
            Me.ListStockTakingReportResult = ListStockTakingReportResult
        End Sub
    End Class

    ''' <summary>
    ''' Retail variant of the customer sale-order search request. It has thirteen members, like the
    ''' non-retail request below, but in a different order: bAllTypes sits at Order 8, where the
    ''' other class has Note.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="SaleOrderSearchForCustomerRetailWithNotes", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class SaleOrderSearchForCustomerRetailWithNotes

        ''' <summary>
        ''' Field names and types match the non-retail request where they overlap, and Order values
        ''' stay the same from CustomerID through ChannelID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public OrderStatusID As Integer

        ''' <summary>
        ''' StartDate and EndDate are written as XML date-time values, and the Kind of each Date
        ''' affects how its time zone is written. When unset, they go out as the earliest Date
        ''' value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public StartDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public EndDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ProductCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ChannelID As Integer

        ''' <summary>
        ''' bAllTypes exists only in this retail request. It moves Note, LoginUser and bShowAll one
        ''' position later than in the non-retail request, to Orders 9, 10 and 11.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public bAllTypes As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public Note As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public LoginUser As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public bShowAll As Boolean

        ''' <summary>
        ''' strDealerCode closes the body at Order 12.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes thirteen positional arguments, with same-typed neighbours such as EmployeeID and
        ''' ChannelID. Values are stored as given, so a swap between such neighbours reaches the
        ''' service unnoticed.
        ''' </summary>
        Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.CustomerID = CustomerID
            Me.SiteID = SiteID
            Me.OrderStatusID = OrderStatusID
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.ProductCode = ProductCode
            Me.EmployeeID = EmployeeID
            Me.ChannelID = ChannelID
            Me.bAllTypes = bAllTypes
            Me.Note = Note
            Me.LoginUser = LoginUser
            Me.bShowAll = bShowAll
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Response to the retail search. The trailing 1 separates it from the request class with the
    ''' same base name, while WrapperName carries the Response suffix.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="SaleOrderSearchForCustomerRetailWithNotesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class SaleOrderSearchForCustomerRetailWithNotes1

        ''' <summary>
        ''' The result DataSet is taken as received. Callers should allow for it being Nothing or
        ''' holding no rows before they read it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForCustomerRetailWithNotesResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal SaleOrderSearchForCustomerRetailWithNotesResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSearchForCustomerRetailWithNotesResult = SaleOrderSearchForCustomerRetailWithNotesResult
        End Sub
    End Class

    ''' <summary>
    ''' Non-retail customer search request. It has no bAllTypes and adds bSaleSearchCall at Order
    ''' 11, just before strDealerCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="SaleOrderSearchForCustomerWithNotes", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class SaleOrderSearchForCustomerWithNotesRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public OrderStatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public StartDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public EndDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ProductCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ChannelID As Integer

        ''' <summary>
        ''' Note is at Order 8 here and at Order 9 in the retail request, so code that moves values
        ''' between the two classes must match fields by name, not by position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public Note As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public LoginUser As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public bShowAll As Boolean

        ''' <summary>
        ''' bSaleSearchCall is specific to this request and is sent as False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public bSaleSearchCall As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Uses the same assignment pattern as the retail constructor, but parameters 9 to 12
        ''' differ. Switching a call from one class to the other needs those arguments rearranged:
        ''' Note, LoginUser, bShowAll, bSaleSearchCall here versus bAllTypes, Note, LoginUser,
        ''' bShowAll there.
        ''' </summary>
        Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.CustomerID = CustomerID
            Me.SiteID = SiteID
            Me.OrderStatusID = OrderStatusID
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.ProductCode = ProductCode
            Me.EmployeeID = EmployeeID
            Me.ChannelID = ChannelID
            Me.Note = Note
            Me.LoginUser = LoginUser
            Me.bShowAll = bShowAll
            Me.bSaleSearchCall = bSaleSearchCall
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the non-retail search, paired to its request by the wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="SaleOrderSearchForCustomerWithNotesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class SaleOrderSearchForCustomerWithNotesResponse

        ''' <summary>
        ''' The result is a DataSet, unlike the channel search further down, which returns bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForCustomerWithNotesResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal SaleOrderSearchForCustomerWithNotesResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSearchForCustomerWithNotesResult = SaleOrderSearchForCustomerWithNotesResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for the channel sale-order search with notes. It is the largest message here, with
    ''' eighteen body members at Orders 0 to 17.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentWithNote", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest

        ''' <summary>
        ''' String filters such as references, codes, postcode and names are stored without trimming
        ''' or replacement. How Nothing differs from an empty string is left to the serializer and
        ''' the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer

        ''' <summary>
        ''' These are the date-range bounds. When unset, they go out as the earliest Date value, and
        ''' the service sees whatever Kind and time of day the caller supplied.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sProductCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sPostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public ChannelID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public CustomerCode As String

        ''' <summary>
        ''' The element name comes from the field name exactly as spelled, so the spelling must stay
        ''' as it is to keep matching the service's element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public CustomerOrderReferenece As String

        ''' <summary>
        ''' Unlike the other requests here, strDealerCode is not last. It sits at Order 14, followed
        ''' by isSaleFulFillment, Note and LoginUser.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public strDealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public isSaleFulFillment As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public Note As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public LoginUser As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes eighteen positional arguments matching Orders 0 to 17, with strDealerCode in
        ''' fifteenth place. A call copied from another request that passes the dealer code last
        ''' will misplace values or fail to compile.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer)
            MyBase.New
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sInvoiceRef = sInvoiceRef
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.sProductCode = sProductCode
            Me.sPostCode = sPostCode
            Me.sCustomerName = sCustomerName
            Me.iEmployeeID = iEmployeeID
            Me.Mobile = Mobile
            Me.ChannelID = ChannelID
            Me.CustomerCode = CustomerCode
            Me.CustomerOrderReferenece = CustomerOrderReferenece
            Me.strDealerCode = strDealerCode
            Me.isSaleFulFillment = isSaleFulFillment
            Me.Note = Note
            Me.LoginUser = LoginUser
        End Sub
    End Class

    ''' <summary>
    ''' Reply for the channel search. Like the stock-taking and despatch replies, its result is
    ''' binary rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=True, WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse

        ''' <summary>
        ''' Base64 text from the reply is decoded into this array, which callers must interpret
        ''' themselves.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult As Byte()

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the array reference without copying it, so later changes to the caller's array
        ''' show through this field.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult As Byte())
            MyBase.New
            Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult = SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult
        End Sub
    End Class
End Namespace
