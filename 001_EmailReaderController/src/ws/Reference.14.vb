' Defines the request and reply messages for a set of remote service calls, one class per message.
' The wrapper names cover inventory, payment, invoice and goods-received searches. Each request
' class holds one call's arguments as public fields, and each response class holds what comes
' back. A caller fills a request, usually through its full constructor. The messaging layer writes
' the fields inside a wrapper element in the sequence set by their Order values, and the reply is
' read back into the matching response class. The classes share no state, only one wrapper
' namespace, and every wrapper name and element must match the service exactly.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Request for InventoryByteList. Because IsWrapped is True, the three body members are written
    ''' inside one element with the wrapper name. The service matches that name and namespace to the
    ''' operation, so editing either string breaks the call. The debugger steps over this class's
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InventoryByteListRequest
        
        ''' <summary>
        ''' Order 0 puts SiteID first inside the wrapper. The wire sequence comes from the Order
        ''' values 0, 1 and 2, not from the position of the fields in source, so changing an Order
        ''' number changes what the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductID As Integer
        
        ''' <summary>
        ''' Every request in this file carries a dealer code as a String. Here it is last at Order
        ''' 2, and it stays Nothing unless a caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves SiteID and ProductID at 0 and DealerCode at Nothing. Gives the messaging layer an
        ''' empty instance to fill when reading a message, and lets callers set fields one at a
        ''' time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me. is required because the
        ''' parameters shadow the fields. Without it, each line would assign a parameter to itself
        ''' and the fields would keep their defaults.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal DealerCode As String)
            MyBase.New
            Me.SiteID = SiteID
            Me.ProductID = ProductID
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to InventoryByteList. A single byte array is the entire result, so any structure
    ''' inside it is for the caller to decode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InventoryByteListResponse
        
        ''' <summary>
        ''' DataType base64Binary marks the array as base64 text in one XML element. If a reply
        ''' leaves the field Nothing, reading its Length throws a NullReferenceException.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public InventoryByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference, not a copy, so later writes to that array are
        ''' visible through this field.
        ''' </summary>
        Public Sub New(ByVal InventoryByteListResult() As Byte)
            MyBase.New
            Me.InventoryByteListResult = InventoryByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for InventoryAndAuditUpdate. Unlike most requests here, its class name has no
    ''' Request suffix, and its reply type is InventoryAndAuditUpdate1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryAndAuditUpdate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InventoryAndAuditUpdate
        
        ''' <summary>
        ''' The whole DataSet, with its tables and rows, goes as one body element at Order 0. What
        ''' it contains is up to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As Global.System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both fields keep the given references. The DataSet is shared with the caller, so edits
        ''' made to it before the send are what the service receives.
        ''' </summary>
        Public Sub New(ByVal dsChanges As Global.System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to InventoryAndAuditUpdate. It declares no body members, so the wrapper arrives empty,
    ''' and a caller learns only whether the call completed or raised an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryAndAuditUpdateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InventoryAndAuditUpdate1
        
        ''' <summary>
        ''' The only constructor, since there are no fields to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for InventoryUpdate. It carries the same DataSet and dealer code as
    ''' InventoryAndAuditUpdate, but SiteID and ProductID sit between them at Orders 1 and 2, which
    ''' pushes the dealer code to Order 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryUpdate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InventoryUpdateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As Global.System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ProductID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter sequence matches Orders 0 to 3. SiteID and ProductID are both Integers, so
        ''' passing them swapped compiles and sends each value under the other's element.
        ''' </summary>
        Public Sub New(ByVal dsChanges As Global.System.Data.DataSet, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.SiteID = SiteID
            Me.ProductID = ProductID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to InventoryUpdate. It returns a DataSet rather than bytes, so its tables are
    ''' reachable without a decoding step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryUpdateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InventoryUpdateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public InventoryUpdateResult As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given DataSet reference. Reading Tables on a Nothing result throws a
        ''' NullReferenceException.
        ''' </summary>
        Public Sub New(ByVal InventoryUpdateResult As Global.System.Data.DataSet)
            MyBase.New
            Me.InventoryUpdateResult = InventoryUpdateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for InternalTransferItemUpdateByte. It has six members at Orders 0 to 5: two base64
    ''' byte arrays, three DataSets and a dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InternalTransferItemUpdateByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InternalTransferItemUpdateByteRequest
        
        ''' <summary>
        ''' The tracked-item bytes go as base64 text at Order 0. Their layout is opaque to this
        ''' class and is settled between the caller and the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public arrTrackableItems() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsInventory As Global.System.Data.DataSet
        
        ''' <summary>
        ''' The second byte array sits at Order 2, between the inventory DataSet and the dealer
        ''' code, so byte and DataSet members alternate on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public arrInventoryAudit() As Byte
        
        ''' <summary>
        ''' Every other request here puts its dealer code last. This one puts it at Order 3,
        ''' followed by two more DataSets at Orders 4 and 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dsInventoryContainer As Global.System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dsAllocateSale As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Orders 0 to 5: array, DataSet, array, String, DataSet, DataSet.
        ''' Swapping the two arrays, or any two DataSets, still compiles because they share a type,
        ''' and the data is then sent under the wrong element.
        ''' </summary>
        Public Sub New(ByVal arrTrackableItems() As Byte, ByVal dsInventory As Global.System.Data.DataSet, ByVal arrInventoryAudit() As Byte, ByVal strDealerCode As String, ByVal dsInventoryContainer As Global.System.Data.DataSet, ByVal dsAllocateSale As Global.System.Data.DataSet)
            MyBase.New
            Me.arrTrackableItems = arrTrackableItems
            Me.dsInventory = dsInventory
            Me.arrInventoryAudit = arrInventoryAudit
            Me.strDealerCode = strDealerCode
            Me.dsInventoryContainer = dsInventoryContainer
            Me.dsAllocateSale = dsAllocateSale
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to InternalTransferItemUpdateByte, holding a single Boolean. False is both the field's
    ''' default and a possible reply, so an instance made with the empty constructor looks the same
    ''' as a False reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InternalTransferItemUpdateByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InternalTransferItemUpdateByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public InternalTransferItemUpdateByteResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal InternalTransferItemUpdateByteResult As Boolean)
            MyBase.New
            Me.InternalTransferItemUpdateByteResult = InternalTransferItemUpdateByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for a stock search. The class name differs from the WrapperName string, so only that
    ''' string ties the class to the operation and it must stay exactly as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Stock Inventory Search", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class StockInventorySearch
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ProductName As String
        
        ''' <summary>
        ''' The three Boolean members, at Orders 3, 4 and 7, can only hold True or False. The
        ''' message therefore always carries one of those values for each, and an unset filter is
        ''' sent as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public IsbActive As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public WithDetail As Boolean
        
        ''' <summary>
        ''' Integer members left unset are sent as 0. The service cannot tell an unset ID from a
        ''' deliberate 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DepartmentID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public IsStockInHand As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public LocationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves the four Integers at 0, the three Strings at Nothing and the three Booleans at
        ''' False until fields are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten parameters in Order sequence. Several share a type: four Integers, three Strings and
        ''' three Booleans. Passing ProductCode and ProductName swapped, for example, compiles and
        ''' sends each under the other's element.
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
    
    ''' <summary>
    ''' Reply type for the stock search, named with a 1 suffix. Its wrapper name is the request's
    ''' wrapper name with Response appended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Stock Inventory SearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class StockInventorySearch1
        
        ''' <summary>
        ''' XmlElementAttribute gives the result element a name that differs from the field name.
        ''' The reply element is matched by that string, not by the name StockInventorySearchResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Stock Inventory SearchResult")>  _
        Public StockInventorySearchResult As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockInventorySearchResult As Global.System.Data.DataSet)
            MyBase.New
            Me.StockInventorySearchResult = StockInventorySearchResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for PaymentSaveWithCv2AvsCheck. It has fifteen members at Orders 0 to 14: two
    ''' DataSets, five Integer IDs, three Dates, three Booleans, an array of DataSets and a dealer
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PaymentSaveWithCv2AvsCheck", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PaymentSaveWithCv2AvsCheckRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public mdsPayments As Global.System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public mdsInvoice As Global.System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ShiftID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public WorkStationID As Integer
        
        ''' <summary>
        ''' Date is a value type, so FromDate and ToDate are always sent. When left unset, they
        ''' carry Date's default value rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public ToDate As Date
        
        ''' <summary>
        ''' The three ledger and allocation flags at Orders 9 to 11 are independent Booleans. This
        ''' class does not require any particular combination of them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public boolUnallocated As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public boolPLedger As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public boolSLedger As Boolean
        
        ''' <summary>
        ''' Holds a caller-supplied date at Order 12. Inside this class, an unqualified Now resolves
        ''' to this field, not the clock, so code here that needs the current time must write
        ''' DateAndTime.Now.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public Now As Date
        
        ''' <summary>
        ''' XmlArrayItemAttribute names each entry element DataSet, so the array is written as a
        ''' sequence of DataSet elements inside the arrDsCv2Avs member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DataSet")>  _
        Public arrDsCv2Avs() As Global.System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fifteen parameters in Order sequence. The parameter Now shadows the field, so Me.Now =
        ''' Now stores the argument, not the current time. FromDate, ToDate and Now are all Dates,
        ''' so passing them out of order compiles silently.
        ''' </summary>
        Public Sub New(ByVal mdsPayments As Global.System.Data.DataSet, ByVal mdsInvoice As Global.System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkStationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal boolUnallocated As Boolean, ByVal boolPLedger As Boolean, ByVal boolSLedger As Boolean, ByVal Now As Date, ByVal arrDsCv2Avs() As Global.System.Data.DataSet, ByVal strDealerCode As String)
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
    
    ''' <summary>
    ''' Reply to the payment save: one Boolean at Order 0, which the empty constructor leaves False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PaymentSaveWithCv2AvsCheckResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PaymentSaveWithCv2AvsCheckResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public PaymentSaveWithCv2AvsCheckResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PaymentSaveWithCv2AvsCheckResult As Boolean)
            MyBase.New
            Me.PaymentSaveWithCv2AvsCheckResult = PaymentSaveWithCv2AvsCheckResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DistributionInvoiceSaveDataSet. Unlike the other classes here, it has no
    ''' EditorBrowsable setting, so it appears in editor completion lists normally. Two Integer
    ''' arrays lead the body at Orders 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoiceSaveDataSet", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DistributionInvoiceSaveDataSetRequest
        
        ''' <summary>
        ''' Stores the caller's array reference. Changes to that array made before sending travel
        ''' with the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iDespatchIDs() As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iAfterDespatchDespatchIDs() As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iCurrencyID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iWorkstationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sUserName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public bByDispatchDate As Boolean
        
        ''' <summary>
        ''' sMessage appears both here at Order 8 and in the reply at Order 1. They are separate
        ''' fields in separate classes, and nothing here copies one into the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sMessage As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public bCheckProcessControl As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eleven parameters in Order sequence. iSiteID, iEmployeeID, iCurrencyID and
        ''' iWorkstationID are adjacent Integers, so a swap among them compiles and sends the wrong
        ''' ID.
        ''' </summary>
        Public Sub New(ByVal iDespatchIDs() As Integer, ByVal iAfterDespatchDespatchIDs() As Integer, ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iCurrencyID As Integer, ByVal iWorkstationID As Integer, ByVal sUserName As String, ByVal bByDispatchDate As Boolean, ByVal sMessage As String, ByVal bCheckProcessControl As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.iDespatchIDs = iDespatchIDs
            Me.iAfterDespatchDespatchIDs = iAfterDespatchDespatchIDs
            Me.iSiteID = iSiteID
            Me.iEmployeeID = iEmployeeID
            Me.iCurrencyID = iCurrencyID
            Me.iWorkstationID = iWorkstationID
            Me.sUserName = sUserName
            Me.bByDispatchDate = bByDispatchDate
            Me.sMessage = sMessage
            Me.bCheckProcessControl = bCheckProcessControl
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply pairing a base64 byte array at Order 0 with a message string at Order 1. A caller
    ''' reads both fields from the same reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoiceSaveDataSetResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DistributionInvoiceSaveDataSetResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DistributionInvoiceSaveDataSetResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference and the string as given. Neither is copied or checked.
        ''' </summary>
        Public Sub New(ByVal DistributionInvoiceSaveDataSetResult() As Byte, ByVal sMessage As String)
            MyBase.New
            Me.DistributionInvoiceSaveDataSetResult = DistributionInvoiceSaveDataSetResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GRNSearchByte. It has fifteen members at Orders 0 to 14: nine Strings, two Dates
    ''' and four Integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSearchByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GrnRef As String
        
        ''' <summary>
        ''' DateFrom and DateTo are value types and are always sent. This class does not require
        ''' DateFrom to come before DateTo, so any pair is passed on as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public StatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public OrderNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SupplierInvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public DespatchRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public ProductName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public BarCode As String
        
        ''' <summary>
        ''' TrackableFormatID is an Integer at Order 12. It is sent as 0 when unset, just before the
        ''' TrackableNumber string at Order 13.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public TrackableFormatID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public TrackableNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fifteen parameters, nine of them Strings, mapped to fields only by position. Passing
        ''' ProductCode before ProductName, for example, compiles and sends each value under the
        ''' other's element.
        ''' </summary>
        Public Sub New(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String)
            MyBase.New
            Me.GrnRef = GrnRef
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.StatusID = StatusID
            Me.SiteID = SiteID
            Me.SupplierID = SupplierID
            Me.OrderNo = OrderNo
            Me.SupplierInvoiceRef = SupplierInvoiceRef
            Me.DespatchRef = DespatchRef
            Me.ProductName = ProductName
            Me.ProductCode = ProductCode
            Me.BarCode = BarCode
            Me.TrackableFormatID = TrackableFormatID
            Me.TrackableNumber = TrackableNumber
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GRNSearchByte. It returns the search result as base64 bytes at Order 0, in the same
    ''' form as the other byte-array replies here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSearchByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public GRNSearchByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GRNSearchByteResult() As Byte)
            MyBase.New
            Me.GRNSearchByteResult = GRNSearchByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for PendingSupplierInvoiceSearch. It shares GrnRef, StatusID, SiteID, SupplierID and
    ''' OrderNo with GRNSearchByteRequest, but with different Order numbers: StatusID is 1 here and
    ''' 3 there, SiteID is 2 here and 4 there. The wire layouts therefore differ even where field
    ''' names match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingSupplierInvoiceSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PendingSupplierInvoiceSearchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GrnRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public StatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public OrderNo As String
        
        ''' <summary>
        ''' DeliveryRef, at Order 5, is the only member here with no same-named field in
        ''' GRNSearchByteRequest, which has DespatchRef instead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DeliveryRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters in Order sequence. StatusID, SiteID and SupplierID are adjacent
        ''' Integers, and OrderNo and DeliveryRef are adjacent Strings, so swaps within either group
        ''' compile unnoticed.
        ''' </summary>
        Public Sub New(ByVal GrnRef As String, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal DeliveryRef As String, ByVal strDealerCode As String)
            MyBase.New
            Me.GrnRef = GrnRef
            Me.StatusID = StatusID
            Me.SiteID = SiteID
            Me.SupplierID = SupplierID
            Me.OrderNo = OrderNo
            Me.DeliveryRef = DeliveryRef
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to PendingSupplierInvoiceSearch: one base64 byte array at Order 0 that the caller
    ''' decodes itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingSupplierInvoiceSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PendingSupplierInvoiceSearchResponse
        
        ''' <summary>
        ''' A reply that leaves this field Nothing makes any Length or index access throw a
        ''' NullReferenceException.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingSupplierInvoiceSearchResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PendingSupplierInvoiceSearchResult() As Byte)
            MyBase.New
            Me.PendingSupplierInvoiceSearchResult = PendingSupplierInvoiceSearchResult
        End Sub
    End Class
End Namespace
