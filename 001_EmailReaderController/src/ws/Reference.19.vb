' Defines the SOAP message shapes for a set of sales-order and warehouse search calls. Each
' request class carries only search filters, and each response class carries one byte array
' result. The classes hold no logic. A caller fills a request through its full constructor or by
' setting fields. The service-model layer then writes each field as a child of a wrapper element,
' in ascending Order, and reads the reply back into the matching response type. The wire format
' rests entirely on the attribute values and field names, so any edit to them changes what the
' service sees. No state is shared between instances.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace ws
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the type from IntelliSense lists. IsWrapped is true, so the single body member is
    ''' read from inside an element named by WrapperName in WrapperNamespace. That wrapper name and
    ''' namespace must match what the service sends. The class name itself never appears on the
    ''' wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNoteforAllTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchChannelByteWithNoteforAllTypeResponse
        
        ''' <summary>
        ''' The byte array travels as base64 text inside an element whose name is this field's name,
        ''' because no Name is given. Nothing here interprets the bytes, so decoding them is the
        ''' caller's job.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchChannelByteWithNoteforAllTypeResult() As Byte
        
        ''' <summary>
        ''' The empty constructor lets code create the response first and assign the array later.
        ''' Until it is assigned, the field is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as passed rather than a copy. Arrays are reference types, so
        ''' later changes the caller makes to the array's elements are visible through this field.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchChannelByteWithNoteforAllTypeResult() As Byte)
            MyBase.New
            ' The parameter has the same name as the field and shadows it, so Me. is required.
            ' Without it, the line would assign the parameter to itself and leave the field
            ' Nothing.
            Me.SaleOrderSearchChannelByteWithNoteforAllTypeResult = SaleOrderSearchChannelByteWithNoteforAllTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the channel search. Its fifteen filters are written under a
    ''' SaleOrderSearchChannelByte wrapper element in Order 0 through 14. Each Order value fixes an
    ''' element's position in the body, so changing or duplicating a number reorders what the
    ''' service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchChannelByteRequest
        
        ''' <summary>
        ''' No Name is set on any body member, so each XML element is named after its field.
        ''' Renaming a field changes the element the service receives, even when the rename only
        ''' corrects spelling, as with CustomerOrderReferenece or LogedInEmployeeID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        ''' <summary>
        ''' Integer filters are value types, so they are always sent. Left unset they hold 0, which
        ''' means the service cannot tell an unset filter from an explicit 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        ''' <summary>
        ''' Date is a value type, so dtStartDate and dtEndDate are always written. If the caller
        ''' never sets them, they carry Date.MinValue rather than an empty value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date
        
        ''' <summary>
        ''' String filters left unset stay Nothing. Unlike the Integer and Date fields, they have no
        ''' non-empty default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sPostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        ''' <summary>
        ''' Mobile, ChannelID and CustomerCode have no type prefix, unlike the fields around them.
        ''' Their element names are exactly these spellings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public CustomerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public CustomerOrderReferenece As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Example: after New SaleOrderSearchChannelByteRequest() and setting only sSaleOrderRef,
        ''' the message also carries iSiteID 0, iOrderStatusID 0, iEmployeeID 0, ChannelID 0, both
        ''' dates as Date.MinValue, and every other string as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same sequence as Order 0 to 14. Several neighbours share a type:
        ''' sSaleOrderRef and sInvoiceRef, iSiteID and iOrderStatusID, and dtStartDate and
        ''' dtEndDate. Swapping two positional arguments therefore still compiles under Option
        ''' Strict and silently sends each value in the other's element. Named arguments avoid this.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String)
            MyBase.New
            ' Each parameter shadows the field of the same name, so every assignment in this block
            ' needs Me. to reach the field.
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
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the channel search. Its one result is read from inside a
    ''' SaleOrderSearchChannelByteResponse wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchChannelByteResponse
        
        ''' <summary>
        ''' Base64 on the wire, a raw byte array in memory. The contents are passed through
        ''' untouched.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchChannelByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than a copy, as the other response
        ''' constructors do.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchChannelByteResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchChannelByteResult = SaleOrderSearchChannelByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same fifteen fields, with the same names, types and Order values 0 to 14, as
    ''' SaleOrderSearchChannelByteRequest, plus isSaleFulFillment at Order 15. Only the wrapper name
    ''' and that last element tell the two messages apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillment", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchChannelByteforSaleFulFillmentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public CustomerOrderReferenece As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Last element in the body. With the empty constructor it stays False and is still sent,
        ''' so the service receives False rather than no value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public isSaleFulFillment As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter list is the channel request's list with isSaleFulFillment appended. A call
        ''' written for that request converts by adding one final Boolean argument, and omitting it
        ''' will not compile.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean)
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
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the fulfilment variant of the channel search, read from inside its own wrapper
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchChannelByteforSaleFulFillmentResponse
        
        ''' <summary>
        ''' Same base64 handling as the other results. The element is named after this longer field
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchChannelByteforSaleFulFillmentResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchChannelByteforSaleFulFillmentResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchChannelByteforSaleFulFillmentResult = SaleOrderSearchChannelByteforSaleFulFillmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Warehouse status search request with four body fields at Order 0 to 3. These same four
    ''' fields lead every later warehouse and manager request in the same Order positions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchByWarehouseStatusByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        ''' <summary>
        ''' Note the LogedInEmployeeID spelling. It is the element name on the wire and recurs
        ''' unchanged in every request below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three Integers lead the list. For example, New
        ''' SaleOrderSearchByWarehouseStatusByteRequest(2, 5, 17, "X") sets iWarehouseStatus 2,
        ''' iStockSiteID 5 and LogedInEmployeeID 17. Swapping the first two arguments would send 5
        ''' as the warehouse status with no compile error.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the warehouse status search, holding one byte array result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchByWarehouseStatusByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchByWarehouseStatusByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchByWarehouseStatusByteResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchByWarehouseStatusByteResult = SaleOrderSearchByWarehouseStatusByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request class has no Request suffix, but WrapperName still sets its wire name. Its
    ''' first four fields match SaleOrderSearchByWarehouseStatusByteRequest in name, type and Order.
    ''' Product barcode, search type and display records follow at Order 4 to 6.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusWithCodesByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchByWarehouseStatusWithCodesByte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strProductBarcode As String
        
        ''' <summary>
        ''' iSearchType and the following iDisplayRecords are sent unchecked. No range is enforced
        ''' on the client side, so negative or 0 values reach the service as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iSearchType As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iDisplayRecords As Integer
        
        ''' <summary>
        ''' With the empty constructor, strProductBarcode and strDealerCode start as Nothing and all
        ''' five Integers start at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters in Order sequence. The final pair, iSearchType and iDisplayRecords, are
        ''' adjacent Integers, so their positions are easy to swap unnoticed.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer)
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.strProductBarcode = strProductBarcode
            Me.iSearchType = iSearchType
            Me.iDisplayRecords = iDisplayRecords
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in 1 while its WrapperName ends in Response. Only the WrapperName
    ''' matters on the wire. The plain name SaleOrderSearchByWarehouseStatusWithCodesByte is already
    ''' used by the request class in this namespace and cannot be reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusWithCodesByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchByWarehouseStatusWithCodesByte1
        
        ''' <summary>
        ''' The result element is named after this field,
        ''' SaleOrderSearchByWarehouseStatusWithCodesByteResult, not after the class. This matters
        ''' when matching it against the service's reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchByWarehouseStatusWithCodesByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchByWarehouseStatusWithCodesByteResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchByWarehouseStatusWithCodesByteResult = SaleOrderSearchByWarehouseStatusWithCodesByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Manager request with twelve fields at Order 0 to 11. The first seven match the barcode
    ''' search request exactly. Sale order reference, customer or dealer name, order status, channel
    ''' and dealer category follow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespathSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingDespathSearchForManagerByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strProductBarcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iSearchType As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iDisplayRecords As Integer
        
        ''' <summary>
        ''' sSaleOrderRef sits at Order 7 here but at Order 0 in the channel requests. Order numbers
        ''' are per message, so copying an attribute line from another class needs its Order
        ''' renumbered to fit this sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public iChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public iDealerCategoryID As Integer
        
        ''' <summary>
        ''' Starting from the empty constructor leaves all eight Integers at 0 and all four Strings
        ''' Nothing. Every one of them is still serialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Twelve parameters follow Order 0 to 11. The last three (iOrderStatusID, iChannelID and
        ''' iDealerCategoryID) are consecutive Integers, as are the first three, so argument order
        ''' there is checked only by position.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer)
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.strProductBarcode = strProductBarcode
            Me.iSearchType = iSearchType
            Me.iDisplayRecords = iDisplayRecords
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealerName = sCustomerDealerName
            Me.iOrderStatusID = iOrderStatusID
            Me.iChannelID = iChannelID
            Me.iDealerCategoryID = iDealerCategoryID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the manager despatch search, holding one byte array result inside its own wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespathSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingDespathSearchForManagerByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingDespathSearchForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PendingDespathSearchForManagerByteResult() As Byte)
            MyBase.New
            Me.PendingDespathSearchForManagerByteResult = PendingDespathSearchForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Allocation variant with eight fields. Compared with the despatch request it has no
    ''' iSearchType, iDisplayRecords, iOrderStatusID or iDealerCategoryID. The fields after
    ''' strProductBarcode therefore move up to Order 5 to 7.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingAllocationSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingAllocationSearchForManagerByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strProductBarcode As String
        
        ''' <summary>
        ''' Order 5 here, against 7 in the despatch request, because the two display fields are
        ''' absent between the barcode and this reference.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sCustomerDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iChannelID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes eight arguments, against twelve for the despatch request. Reusing a despatch
        ''' argument list fails to compile rather than mapping values into the wrong fields.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iChannelID As Integer)
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.strProductBarcode = strProductBarcode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealerName = sCustomerDealerName
            Me.iChannelID = iChannelID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the allocation search, read from its own wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingAllocationSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingAllocationSearchForManagerByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingAllocationSearchForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PendingAllocationSearchForManagerByteResult() As Byte)
            MyBase.New
            Me.PendingAllocationSearchForManagerByteResult = PendingAllocationSearchForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Pick-list variant with nine fields. Compared with the despatch request it drops
    ''' strProductBarcode, iSearchType and iDisplayRecords but keeps order status and dealer
    ''' category. The remaining fields shift to Order 4 to 8.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingPickListSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingPickListSearchForManagerByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Order 4 here, against 5 in the allocation request and 7 in the despatch request. The
        ''' same field name sits at a different body position in each message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sCustomerDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public iDealerCategoryID As Integer
        
        ''' <summary>
        ''' With the empty constructor, all six Integers start at 0 and the three Strings start as
        ''' Nothing. Each is still written to the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nine parameters in Order sequence, ending with three adjacent Integers: iOrderStatusID,
        ''' iChannelID and iDealerCategoryID. Passing them in another order still compiles.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer)
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealerName = sCustomerDealerName
            Me.iOrderStatusID = iOrderStatusID
            Me.iChannelID = iChannelID
            Me.iDealerCategoryID = iDealerCategoryID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the pick-list search. Its wrapper element name must match the one the service
    ''' sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingPickListSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingPickListSearchForManagerByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingPickListSearchForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference in the single result field. Passing Nothing leaves the
        ''' result Nothing.
        ''' </summary>
        Public Sub New(ByVal PendingPickListSearchForManagerByteResult() As Byte)
            MyBase.New
            Me.PendingPickListSearchForManagerByteResult = PendingPickListSearchForManagerByteResult
        End Sub
    End Class
End Namespace
