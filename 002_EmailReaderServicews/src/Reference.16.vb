' Declares the wrapped SOAP message contracts that a WCF client proxy sends and receives for
' inventory, trackable-item, stock search, payment and GRN save operations. Each operation has a
' request class and a response class. The request's public fields become the ordered child
' elements of one wrapper element, and the response's fields carry the return value plus any
' values sent back. The classes hold no logic: the proxy fills a request through its field-setting
' constructor, WCF serializes it, and the reply is read into the matching response class through
' its parameterless constructor. Tabular data travels as DataSet and bulk payloads as base64 byte
' arrays, so member names, the shared namespace and the Order values together form the contract
' with the service.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForPOReservedSaleOrdersWithSaleID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class TrackableItemListForPOReservedSaleOrdersWithSaleID
    
    ''' <summary>
    ''' Order 0 places this value first inside the wrapper element named by WrapperName. The service
    ''' receives body members by name and position, so renaming, reordering or renumbering any field
    ''' here changes the wire format and must be matched on the service side.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LocationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ItemStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SaleOrderDetailID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public SaleOrderID As Integer
    
    ''' <summary>
    ''' The last member at Order 6. A String left unset stays Nothing, while the Integer members
    ''' above cannot be Nothing and are sent as 0 when not assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' The serializer needs a public parameterless constructor to create the object before filling
    ''' its fields from an incoming message. After this constructor alone, every Integer is 0 and
    ''' the String is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each argument is copied into the field of the same name. Me is required because the
    ''' parameters shadow the fields; without it each line would assign a parameter to itself and
    ''' leave the field unset. The parameter order follows the Order values, so positional callers
    ''' must keep that sequence.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.LocationID = LocationID
        Me.ProductID = ProductID
        Me.ItemStatusID = ItemStatusID
        Me.SaleOrderDetailID = SaleOrderDetailID
        Me.SaleOrderID = SaleOrderID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForPOReservedSaleOrdersWithSaleIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class TrackableItemListForPOReservedSaleOrdersWithSaleID1
    
    ''' <summary>
    ''' The class name ends in 1, but the XML element is named by WrapperName with a Response
    ''' suffix. Only that wire name must match the service, so the .NET class name can differ
    ''' freely. The whole result arrives as one DataSet.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemListForPOReservedSaleOrdersWithSaleIDResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as given, with no copy or check, so a Nothing argument leaves
    ''' the result empty.
    ''' </summary>
    Public Sub New(ByVal TrackableItemListForPOReservedSaleOrdersWithSaleIDResult As System.Data.DataSet)
        MyBase.New
        Me.TrackableItemListForPOReservedSaleOrdersWithSaleIDResult = TrackableItemListForPOReservedSaleOrdersWithSaleIDResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryListByteRequest
    
    ''' <summary>
    ''' Carries the same three values as InventoryByteListRequest, but the third element is named
    ''' strDealerCode rather than DealerCode. Because of that, the two requests are not
    ''' interchangeable on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.ProductID = ProductID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryListByteResponse
    
    ''' <summary>
    ''' DataType base64Binary writes the bytes as base64 text inside the element. Every 3 bytes
    ''' become 4 characters, so a 300-byte result travels as 400 characters and the caller receives
    ''' the decoded bytes back.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InventoryListByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InventoryListByteResult() As Byte)
        MyBase.New
        Me.InventoryListByteResult = InventoryListByteResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryByteListRequest
    
    ''' <summary>
    ''' Same Order sequence as InventoryListByteRequest: site, product, then dealer code.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ProductID As Integer
    
    ''' <summary>
    ''' Serialized under the element name DealerCode, which is how this request differs from the
    ''' strDealerCode member of the other byte list request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal DealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.ProductID = ProductID
        Me.DealerCode = DealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryByteListResponse
    
    ''' <summary>
    ''' Also base64Binary, so the same 4-characters-per-3-bytes growth applies on the wire before it
    ''' is decoded into this array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InventoryByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InventoryByteListResult() As Byte)
        MyBase.New
        Me.InventoryByteListResult = InventoryByteListResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryAndAuditUpdate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryAndAuditUpdate
    
    ''' <summary>
    ''' The DataSet is written as XML inside this element and rebuilt as a DataSet on the receiving
    ''' side. Its tables travel with it, together with the dealer code that follows at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryAndAuditUpdateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryAndAuditUpdate1
    
    ''' <summary>
    ''' This response declares no body members, so the reply is an empty wrapper element. A
    ''' completed call returns no data and only signals that the service answered.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryUpdate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryUpdateRequest
    
    ''' <summary>
    ''' The changed data comes first at Order 0, ahead of the site, product and dealer values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments map one-to-one onto the four fields in their Order sequence. The DataSet reference
    ''' is kept as passed, not copied.
    ''' </summary>
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.SiteID = SiteID
        Me.ProductID = ProductID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryUpdateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InventoryUpdateResponse
    
    ''' <summary>
    ''' The single returned DataSet is all the caller gets back from this operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public InventoryUpdateResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InventoryUpdateResult As System.Data.DataSet)
        MyBase.New
        Me.InventoryUpdateResult = InventoryUpdateResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InternalTransferItemUpdateByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InternalTransferItemUpdateByteRequest
    
    ''' <summary>
    ''' The first of two base64 byte arrays in this request. The other, arrInventoryAudit, sits at
    ''' Order 2 with a DataSet between them, so the wire order alternates bytes, DataSet, bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public arrTrackableItems() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsInventory As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public arrInventoryAudit() As Byte
    
    ''' <summary>
    ''' The dealer code sits at Order 3 here, not last. The two DataSet members after it are still
    ''' part of the same wrapper element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dsInventoryContainer As System.Data.DataSet
    
    ''' <summary>
    ''' The last member at Order 5. Like the other DataSet fields here, it may be left Nothing by
    ''' callers that set only some members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public dsAllocateSale As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows Order 0 to 5. The two byte arrays are separated by a DataSet, and
    ''' the three DataSets are not adjacent, so mixing up positions of the same type still compiles.
    ''' The dealer code and the inventory DataSets must therefore be passed carefully.
    ''' </summary>
    Public Sub New(ByVal arrTrackableItems() As Byte, ByVal dsInventory As System.Data.DataSet, ByVal arrInventoryAudit() As Byte, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet)
        MyBase.New
        Me.arrTrackableItems = arrTrackableItems
        Me.dsInventory = dsInventory
        Me.arrInventoryAudit = arrInventoryAudit
        Me.strDealerCode = strDealerCode
        Me.dsInventoryContainer = dsInventoryContainer
        Me.dsAllocateSale = dsAllocateSale
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InternalTransferItemUpdateByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InternalTransferItemUpdateByteResponse
    
    ''' <summary>
    ''' The operation reports only a Boolean. An instance built with the parameterless constructor
    ''' holds False until the serializer sets the value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public InternalTransferItemUpdateByteResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InternalTransferItemUpdateByteResult As Boolean)
        MyBase.New
        Me.InternalTransferItemUpdateByteResult = InternalTransferItemUpdateByteResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Stock Inventory Search", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class StockInventorySearch
    
    ''' <summary>
    ''' The wire name of this request comes from WrapperName in the class attribute, which differs
    ''' from the class name StockInventorySearch. Only the attribute value has to match the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' ProductCode and ProductName are both String and sit next to each other, so swapping them in
    ''' a positional call compiles without complaint.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductName As String
    
    ''' <summary>
    ''' The Boolean members here are written as true or false text in the XML. Unlike the Integer
    ''' filters, they cannot be left unsent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public IsbActive As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public WithDetail As Boolean
    
    ''' <summary>
    ''' DepartmentID and ProductCategoryID are plain Integers, so an unset filter is sent as 0
    ''' rather than omitted.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public IsStockInHand As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public LocationID As Integer
    
    ''' <summary>
    ''' The last member at Order 9, named DealerCode here as in InventoryByteListRequest rather than
    ''' strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Ten positional parameters in Order sequence. Adjacent pairs of the same type — ProductCode
    ''' with ProductName, IsbActive with WithDetail, and DepartmentID with ProductCategoryID — can
    ''' be swapped by mistake without a compile error.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.ProductCode = ProductCode
        Me.ProductName = ProductName
        Me.IsbActive = IsbActive
        Me.WithDetail = WithDetail
        Me.DepartmentID = DepartmentID
        Me.ProductCategoryID = ProductCategoryID
        Me.IsStockInHand = IsStockInHand
        Me.LocationID = LocationID
        Me.DealerCode = DealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Stock Inventory SearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class StockInventorySearch1
    
    ''' <summary>
    ''' XmlElementAttribute sets the element name for the result separately from the field name. The
    ''' field can therefore be renamed in .NET without affecting the wire, as long as the attribute
    ''' text stays.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Stock Inventory SearchResult")>  _
    Public StockInventorySearchResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal StockInventorySearchResult As System.Data.DataSet)
        MyBase.New
        Me.StockInventorySearchResult = StockInventorySearchResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PaymentSaveWithCv2AvsCheck", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class PaymentSaveWithCv2AvsCheckRequest
    
    ''' <summary>
    ''' The payment and invoice DataSets come first at Order 0 and 1, ahead of the scalar
    ''' identifiers.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public mdsPayments As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public mdsInvoice As System.Data.DataSet
    
    ''' <summary>
    ''' The four identifiers at Orders 2 to 6 are Integers and are sent as 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ShiftID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public WorkStationID As Integer
    
    ''' <summary>
    ''' Date members are serialized as XML date-time values. If never assigned, FromDate and ToDate
    ''' hold Date.MinValue and are sent with that value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public FromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public ToDate As Date
    
    ''' <summary>
    ''' The three Boolean flags at Orders 9 to 11 are each always sent as true or false.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public boolUnallocated As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public boolPLedger As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public boolSLedger As Boolean
    
    ''' <summary>
    ''' Inside this class, an unqualified Now refers to this field, not to the Visual Basic Now
    ''' function. Code added to a partial part of this class must qualify DateTime.Now to get the
    ''' clock.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public Now As Date
    
    ''' <summary>
    ''' XmlArrayItemAttribute names each array entry DataSet inside the arrDsCv2Avs element. An
    ''' array of three DataSets becomes three DataSet child elements, in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DataSet"),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public arrDsCv2Avs() As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fifteen positional parameters in Order sequence. Its runs of same-type values, such as five
    ''' Integers, two Dates and three Booleans, must be passed in exactly this order. Inside the
    ''' constructor, the Now parameter shadows the field, so Me.Now is what stores it.
    ''' </summary>
    Public Sub New(ByVal mdsPayments As System.Data.DataSet, ByVal mdsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkStationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal boolUnallocated As Boolean, ByVal boolPLedger As Boolean, ByVal boolSLedger As Boolean, ByVal Now As Date, ByVal arrDsCv2Avs() As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.mdsPayments = mdsPayments
        Me.mdsInvoice = mdsInvoice
        Me.SiteID = SiteID
        Me.EmployeeID = EmployeeID
        Me.CustomerID = CustomerID
        Me.ShiftID = ShiftID
        Me.WorkStationID = WorkStationID
        Me.FromDate = FromDate
        Me.ToDate = ToDate
        Me.boolUnallocated = boolUnallocated
        Me.boolPLedger = boolPLedger
        Me.boolSLedger = boolSLedger
        Me.Now = Now
        Me.arrDsCv2Avs = arrDsCv2Avs
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PaymentSaveWithCv2AvsCheckResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class PaymentSaveWithCv2AvsCheckResponse
    
    ''' <summary>
    ''' A single Boolean result. It is False in an instance that has not been filled from a reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public PaymentSaveWithCv2AvsCheckResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PaymentSaveWithCv2AvsCheckResult As Boolean)
        MyBase.New
        Me.PaymentSaveWithCv2AvsCheckResult = PaymentSaveWithCv2AvsCheckResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class GRNSaveRequest
    
    ''' <summary>
    ''' Unlike the classes above, the four GRN message classes carry no EditorBrowsable attribute,
    ''' so they are listed in code completion normally. Their wire behavior is unaffected.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsReceivedGoods As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dsPurchaseOrder As System.Data.DataSet
    
    ''' <summary>
    ''' sTrackableError appears in both GRNSaveRequest and GRNSaveResponse. That is how a wrapped
    ''' contract carries a ByRef value: the caller sends a value and reads the returned one from the
    ''' response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sTrackableError As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
        MyBase.New
        ' Stores the three DataSet references as given. None is copied, so changes made to them
        ' after construction and before sending are what get serialized.
        Me.dsChanges = dsChanges
        Me.dsReceivedGoods = dsReceivedGoods
        Me.dsPurchaseOrder = dsPurchaseOrder
        Me.sTrackableError = sTrackableError
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class GRNSaveResponse
    
    ''' <summary>
    ''' The returned DataSet travels at Order 0, ahead of the echoed error string.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public GRNSaveResult As System.Data.DataSet
    
    ''' <summary>
    ''' The value the service returns for the ByRef-style error text. It is Nothing unless the reply
    ''' supplies it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sTrackableError As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GRNSaveResult As System.Data.DataSet, ByVal sTrackableError As String)
        MyBase.New
        Me.GRNSaveResult = GRNSaveResult
        Me.sTrackableError = sTrackableError
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class GRNSaveByteRequest
    
    ''' <summary>
    ''' Replaces the separate DataSets of GRNSaveRequest with one base64 byte payload at Order 0.
    ''' The purchase order still travels as a DataSet at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public byteMergedData() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsPurchaseOrder As System.Data.DataSet
    
    ''' <summary>
    ''' As in GRNSaveRequest, the same member name appears in GRNSaveByteResponse, so the error text
    ''' makes a round trip.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sTrackableError As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal byteMergedData() As Byte, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
        MyBase.New
        Me.byteMergedData = byteMergedData
        Me.dsPurchaseOrder = dsPurchaseOrder
        Me.sTrackableError = sTrackableError
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Partial Public Class GRNSaveByteResponse
    
    ''' <summary>
    ''' The result comes back as base64 text, decoded into this byte array. The error string follows
    ''' at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public GRNSaveByteResult() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sTrackableError As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills both response members. Deserialization itself uses the parameterless constructor, so
    ''' this overload is only for building a response in code.
    ''' </summary>
    Public Sub New(ByVal GRNSaveByteResult() As Byte, ByVal sTrackableError As String)
        MyBase.New
        Me.GRNSaveByteResult = GRNSaveByteResult
        Me.sTrackableError = sTrackableError
    End Sub
End Class
