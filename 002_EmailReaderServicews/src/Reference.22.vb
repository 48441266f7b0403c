
''' <summary>
''' Defines the SOAP message shapes for eight search operations of the wsMain service, as eight
''' request classes and eight response classes. In each request, the public fields become child
''' elements inside one wrapper element, which is named by WrapperName and placed in the shared
''' tempuri namespace. Each field's Order value sets its position among those elements. Callers fill
''' a request either through its all-fields constructor or by setting fields after the parameterless
''' constructor, and ServiceModel writes the body from those fields. The reply is read into the
''' response class whose WrapperName is the operation name plus Response, and that class holds a
''' single byte array sent as base64 text. The types share no state and call nothing, so no call
''' order applies beyond building a request before it is sent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillment", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchChannelByteforSaleFulFillmentRequest
    
    ''' <summary>
    ''' First child of the wrapper. Order values 0 to 15 set the element sequence on the wire, so
    ''' editing an Order value changes the XML the service receives, even if the declarations stay
    ''' where they are.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sInvoiceRef As String
    
    ''' <summary>
    ''' Integer members are value types, so a request built with the parameterless constructor still
    ''' carries 0 here rather than an empty value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iOrderStatusID As Integer
    
    ''' <summary>
    ''' If left unset, this holds Date's default of midnight on 1 January of year 1, and that value
    ''' is still written into the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dtStartDate As Date
    
    ''' <summary>
    ''' Pairs with dtStartDate as a range, but nothing in this type checks that the start falls
    ''' before the end.
    ''' </summary>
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
    
    ''' <summary>
    ''' Element names are taken from the field names as they stand. Mobile, ChannelID and
    ''' CustomerCode therefore appear without the type prefixes that the earlier members use, and
    ''' renaming any field renames its element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public Mobile As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public CustomerCode As String
    
    ''' <summary>
    ''' This element is named CustomerOrderReferenece letter for letter, so a rename here must be
    ''' matched on the service side.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public CustomerOrderReferenece As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Last body member, at Order 15. A Boolean left unset goes out as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public isSaleFulFillment As Boolean
    
    ''' <summary>
    ''' Leaves every field at its default: Nothing for strings, 0 for integers, False for the
    ''' Boolean and the minimum Date for both dates. This is also the form the serializer relies on
    ''' when it creates an instance.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name, taking the parameters in Order
    ''' sequence. Me is required because each parameter shadows its field; without it, each line
    ''' would assign a parameter to itself and leave the field unset.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean)
        MyBase.New
        ' Strings are stored as given, with no trimming or validation, so Nothing or empty text
        ' reaches the wire exactly as the caller supplied it.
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
        ' Adding a member to this contract means adding it here and as a constructor parameter;
        ' otherwise callers who use this constructor can never set it.
        Me.isSaleFulFillment = isSaleFulFillment
    End Sub
End Class

''' <summary>
''' Reply for SaleOrderSearchChannelByteforSaleFulFillment. The serializer pairs it with the request
''' through the wrapper name ending in Response, not through the class name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchChannelByteforSaleFulFillmentResponse
    
    ''' <summary>
    ''' The XmlElement DataType of base64Binary makes the array travel as one base64 text element.
    ''' Nothing in this code reads or interprets its contents.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteforSaleFulFillmentResult() As Byte
    
    ''' <summary>
    ''' Used when the reply is read. The result field stays Nothing until the serializer assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference without copying it, so any later change to that array is
    ''' visible through this field.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchChannelByteforSaleFulFillmentResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchChannelByteforSaleFulFillmentResult = SaleOrderSearchChannelByteforSaleFulFillmentResult
    End Sub
End Class

''' <summary>
''' Four-member request. The next five request classes repeat these same four fields at Order 0 to 3
''' before adding their own members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchByWarehouseStatusByteRequest
    
    ''' <summary>
    ''' Sent as a plain integer. This class sets no range for it and passes any value through
    ''' unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iWarehouseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iStockSiteID As Integer
    
    ''' <summary>
    ''' The element name is LogedInEmployeeID exactly as spelled, and the same name recurs in every
    ''' later request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows Order 0 to 3, so positional callers pass status, site, employee and
    ''' then dealer code.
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
''' Reply for SaleOrderSearchByWarehouseStatusByte, with the same one-field shape as the other
''' responses.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchByWarehouseStatusByteResponse
    
    ''' <summary>
    ''' The field name supplies the element name read from the reply, which is the operation name
    ''' followed by Result.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchByWarehouseStatusByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given array reference as is; passing Nothing leaves the result empty.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchByWarehouseStatusByteResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchByWarehouseStatusByteResult = SaleOrderSearchByWarehouseStatusByteResult
    End Sub
End Class

''' <summary>
''' This is the request type despite lacking a Request suffix. Its wrapper is the bare operation
''' element, while the class below ending in 1 carries the Response wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusWithCodesByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchByWarehouseStatusWithCodesByte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iWarehouseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Members from Order 4 onward are additions to the four-field warehouse-status request above.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strProductBarcode As String
    
    ''' <summary>
    ''' iSearchType and iDisplayRecords are unchecked integers here; the parameterless constructor
    ''' leaves both at 0, and 0 is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iSearchType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iDisplayRecords As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven positional parameters in Order sequence. Because several neighbouring parameters share
    ''' a type, swapping two of them still compiles but sends each value in the other's element.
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
''' Response for the WithCodes request. The 1 suffix only keeps its class name apart from the
''' request class; the serializer goes by the wrapper name ending in Response.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByWarehouseStatusWithCodesByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchByWarehouseStatusWithCodesByte1
    
    ''' <summary>
    ''' Base64 result element, named after the operation with Result appended.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchByWarehouseStatusWithCodesByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the reply bytes by reference, with no copy made.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchByWarehouseStatusWithCodesByteResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchByWarehouseStatusWithCodesByteResult = SaleOrderSearchByWarehouseStatusWithCodesByteResult
    End Sub
End Class

''' <summary>
''' Twelve-member request. Its first seven fields match the WithCodes request at the same Order
''' positions, and it then adds a sale order reference, a name and three integer filters at Order 7
''' to 11.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespathSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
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
    ''' In this class sSaleOrderRef sits at Order 7. The allocation and pick-list requests below
    ''' place the same name at Order 5 and 4, so positions cannot be carried from one class to
    ''' another.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCustomerDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iOrderStatusID As Integer
    
    ''' <summary>
    ''' Called iChannelID here but ChannelID in the first request, so the element names for these
    ''' two operations differ.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public iDealerCategoryID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twelve parameters taken in Order sequence. Adjacent Integer and String parameters can be
    ''' swapped without a compile error, which would send each value in the other's element.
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
''' Reply for PendingDespathSearchForManagerByte, holding one byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespathSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class PendingDespathSearchForManagerByteResponse
    
    ''' <summary>
    ''' Sent as base64 text because of the XmlElement DataType.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingDespathSearchForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference rather than a copy.
    ''' </summary>
    Public Sub New(ByVal PendingDespathSearchForManagerByteResult() As Byte)
        MyBase.New
        Me.PendingDespathSearchForManagerByteResult = PendingDespathSearchForManagerByteResult
    End Sub
End Class

''' <summary>
''' Eight members. Its first five match the WithCodes request, but it has no iSearchType or
''' iDisplayRecords, so sSaleOrderRef moves up to Order 5.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingAllocationSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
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
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sCustomerDealerName As String
    
    ''' <summary>
    ''' Last member, at Order 7. It has the same name as in the PendingDespath request but sits at a
    ''' different position there.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iChannelID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order follows Order 0 to 7, and each value is stored unchanged.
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
''' Reply for PendingAllocationSearchForManagerByte.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingAllocationSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class PendingAllocationSearchForManagerByteResponse
    
    ''' <summary>
    ''' Holds the result bytes, read from a base64 element named after the operation plus Result.
    ''' </summary>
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
''' Nine members and no barcode field, so sSaleOrderRef sits at Order 4, one place earlier than in
''' the allocation request.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingPickListSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class PendingPickListSearchForManagerByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iWarehouseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sCustomerDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iOrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iChannelID As Integer
    
    ''' <summary>
    ''' Final member at Order 8, with 0 sent when unset. It is also the last member of the
    ''' PendingDespath request, where it sits at Order 11.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public iDealerCategoryID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Matches the PendingDespath constructor minus barcode, search type and display count. Code
    ''' that moves from one constructor to the other must re-check every argument position.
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
''' Reply for PendingPickListSearchForManagerByte.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingPickListSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class PendingPickListSearchForManagerByteResponse
    
    ''' <summary>
    ''' Base64 byte result, left Nothing until it is assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingPickListSearchForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PendingPickListSearchForManagerByteResult() As Byte)
        MyBase.New
        Me.PendingPickListSearchForManagerByteResult = PendingPickListSearchForManagerByteResult
    End Sub
End Class

''' <summary>
''' Ten members. Order 0 to 6 match the allocation request, and then come a status id at Order 7 and
''' a date range at Order 8 and 9.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingFulfillmentDespatchSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class PendingFulfillmentDespatchSearchForManagerByteRequest
    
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
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sCustomerDealerName As String
    
    ''' <summary>
    ''' An integer filter under its own element name, distinct from the iOrderStatusID used in the
    ''' other requests.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iFulfillmentSupplierOrderStatusID As Integer
    
    ''' <summary>
    ''' The range here is named dtDateFrom and dtDateTo, not dtStartDate and dtEndDate as in the
    ''' first request. Both fields default to the minimum Date, and no order between them is
    ''' enforced.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public dtDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public dtDateTo As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all ten arguments in Order sequence. The two Date parameters come last, so swapping
    ''' them still compiles and reverses the range.
    ''' </summary>
    Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iFulfillmentSupplierOrderStatusID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date)
        MyBase.New
        Me.iWarehouseStatus = iWarehouseStatus
        Me.iStockSiteID = iStockSiteID
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.strDealerCode = strDealerCode
        Me.strProductBarcode = strProductBarcode
        Me.sSaleOrderRef = sSaleOrderRef
        Me.sCustomerDealerName = sCustomerDealerName
        Me.iFulfillmentSupplierOrderStatusID = iFulfillmentSupplierOrderStatusID
        Me.dtDateFrom = dtDateFrom
        Me.dtDateTo = dtDateTo
    End Sub
End Class

''' <summary>
''' Reply for PendingFulfillmentDespatchSearchForManagerByte.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingFulfillmentDespatchSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class PendingFulfillmentDespatchSearchForManagerByteResponse
    
    ''' <summary>
    ''' Carries the result as a base64-encoded byte array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingFulfillmentDespatchSearchForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PendingFulfillmentDespatchSearchForManagerByteResult() As Byte)
        MyBase.New
        Me.PendingFulfillmentDespatchSearchForManagerByteResult = PendingFulfillmentDespatchSearchForManagerByteResult
    End Sub
End Class

''' <summary>
''' The wrapper and class names spell Fulfilment with one l, unlike the Fulfillment operations
''' above, and these names are matched exactly. This is also the only request without
''' iWarehouseStatus, so iStockSiteID becomes the first child at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForPendingFulfilmentInvoiceByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchForPendingFulfilmentInvoiceByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Named SaleOrderRef without the s prefix used by the other requests, so its element name
    ''' differs from theirs.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SaleOrderRef As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order is site, employee, dealer code and sale order reference, following Order 0
    ''' to 3.
    ''' </summary>
    Public Sub New(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String)
        MyBase.New
        Me.iStockSiteID = iStockSiteID
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.strDealerCode = strDealerCode
        Me.SaleOrderRef = SaleOrderRef
    End Sub
End Class

''' <summary>
''' Reply for SaleOrderSearchForPendingFulfilmentInvoiceByte, with its wrapper name ending in
''' Response as the serializer expects.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForPendingFulfilmentInvoiceByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
Public Class SaleOrderSearchForPendingFulfilmentInvoiceByteResponse
    
    ''' <summary>
    ''' Byte array read from one base64 element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchForPendingFulfilmentInvoiceByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given array reference, so the caller and this object share the same bytes.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForPendingFulfilmentInvoiceByteResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchForPendingFulfilmentInvoiceByteResult = SaleOrderSearchForPendingFulfilmentInvoiceByteResult
    End Sub
End Class
