' Defines the request and response message classes a SOAP client uses for a set of despatch
' operations, one request class per operation and, for most, a matching response class. Each
' request carries the operation's inputs as public fields marked as body members. The channel
' writes these fields in ascending Order inside a wrapper element named after the operation, and
' reads the reply into the response class in the same way. Element names, namespaces, order and
' wrapping must match the service exactly, so none of these attributes can be changed on the
' client side alone. Option Strict On also rules out implicit narrowing, so each constructor
' argument must already have its field's exact type.
Option Strict On
Option Explicit On



''' <summary>
''' With IsWrapped set to true, the eight body fields are written as children of one element named
''' by WrapperName, rather than as loose siblings in the SOAP body. The EditorBrowsable Advanced
''' flag hides the class from ordinary member lists. DebuggerStepThrough makes the debugger run
''' through its constructors without stopping.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingCustomerReceiveForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PendingCustomerReceiveForManagerByteRequest
    
    ''' <summary>
    ''' Order fixes where each body member sits inside the wrapper, counting up from 0. The
    ''' serializer writes and expects members in that sequence, so adding or moving a field means
    ''' renumbering the Order values to agree with the service's own definition.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iWarehouseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public LogedInEmployeeID As Integer
    
    ''' <summary>
    ''' strDealerCode is the only reference-typed input in this request. After the parameterless
    ''' constructor it stays Nothing until a caller assigns it, while every Integer field starts at
    ''' 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sDespatchReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iDeliveryMethodID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iChannelID As Integer
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor to create an empty instance before
    ''' filling fields from incoming XML. It must stay public even if callers always use the full
    ''' constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters come in the same order as the Order values. A positional call such as New(1, 2,
    ''' 3, 4, "D", "R", 5, 6) therefore puts 1 in iWarehouseStatus, "R" in sDespatchReference and 6
    ''' in iChannelID.
    ''' </summary>
    Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer)
        MyBase.New
        ' Each parameter has the same name as its field and hides it inside the constructor. Me is
        ' needed to reach the field: without it the line would assign the parameter to itself and
        ' leave the field at its default.
        Me.iWarehouseStatus = iWarehouseStatus
        Me.iStockSiteID = iStockSiteID
        Me.TypeOfDespatch = TypeOfDespatch
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.strDealerCode = strDealerCode
        Me.sDespatchReference = sDespatchReference
        Me.iDeliveryMethodID = iDeliveryMethodID
        Me.iChannelID = iChannelID
    End Sub
End Class

''' <summary>
''' Reply message for the customer-receive request above. Its single body member holds the
''' operation's return value under the element name the service uses for its result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingCustomerReceiveForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PendingCustomerReceiveForManagerByteResponse
    
    ''' <summary>
    ''' The base64Binary data type makes the serializer write the byte array as base64 text in one
    ''' element. Every three bytes become four characters, so 10 bytes travel as 16 characters,
    ''' padding included.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingCustomerReceiveForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The array reference is stored as is, not copied. Changes the caller later makes to the same
    ''' array are seen through this field.
    ''' </summary>
    Public Sub New(ByVal PendingCustomerReceiveForManagerByteResult() As Byte)
        MyBase.New
        Me.PendingCustomerReceiveForManagerByteResult = PendingCustomerReceiveForManagerByteResult
    End Sub
End Class

''' <summary>
''' Carries the same eight inputs, with the same names, types and order, as
''' PendingCustomerReceiveForManagerByteRequest. Only the wrapper element name differs between the
''' two messages.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDocumentPrintForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PendingDocumentPrintForManagerByteRequest
    
    ''' <summary>
    ''' Order 0 through 7 match the customer-receive request one for one. Keeping the two in step
    ''' lets the same eight values be passed to either constructor unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iWarehouseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sDespatchReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iDeliveryMethodID As Integer
    
    ''' <summary>
    ''' iChannelID is the last body member at Order 7. In the despatch-delivery request that
    ''' position holds a string instead.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iChannelID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same parameter order as the class's Order values, so positional calls line up with the wire
    ''' layout as they do in the customer-receive request.
    ''' </summary>
    Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer)
        MyBase.New
        Me.iWarehouseStatus = iWarehouseStatus
        Me.iStockSiteID = iStockSiteID
        Me.TypeOfDespatch = TypeOfDespatch
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.strDealerCode = strDealerCode
        Me.sDespatchReference = sDespatchReference
        Me.iDeliveryMethodID = iDeliveryMethodID
        Me.iChannelID = iChannelID
    End Sub
End Class

''' <summary>
''' Reply for the document-print request. Like the other Pending responses, it returns its result
''' only as a byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDocumentPrintForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PendingDocumentPrintForManagerByteResponse
    
    ''' <summary>
    ''' Sent as base64 text because of the base64Binary data type. A Nothing array and an empty
    ''' array are different values to the caller, so code reading this field must check for Nothing
    ''' before using its Length.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingDocumentPrintForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PendingDocumentPrintForManagerByteResult() As Byte)
        MyBase.New
        Me.PendingDocumentPrintForManagerByteResult = PendingDocumentPrintForManagerByteResult
    End Sub
End Class

''' <summary>
''' Shares its first seven members with the two Pending requests above, but Order 7 is
''' sTrackaningNo, a String, instead of the Integer iChannelID. Under Option Strict On, a call that
''' passes an Integer in the last position fails to compile, because Integer to String is a
''' narrowing conversion.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespatchDeliveryForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PendingDespatchDeliveryForManagerByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iWarehouseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sDespatchReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iDeliveryMethodID As Integer
    
    ''' <summary>
    ''' sTrackaningNo takes the slot iChannelID holds in the sibling requests. Its element name on
    ''' the wire is this exact spelling, so renaming the field changes the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sTrackaningNo As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The last parameter is a String, unlike the sibling constructors. New(1, 2, 3, 4, "D", "R",
    ''' 5, "T") sets sTrackaningNo to "T".
    ''' </summary>
    Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal sTrackaningNo As String)
        MyBase.New
        Me.iWarehouseStatus = iWarehouseStatus
        Me.iStockSiteID = iStockSiteID
        Me.TypeOfDespatch = TypeOfDespatch
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.strDealerCode = strDealerCode
        Me.sDespatchReference = sDespatchReference
        Me.iDeliveryMethodID = iDeliveryMethodID
        Me.sTrackaningNo = sTrackaningNo
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespatchDeliveryForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PendingDespatchDeliveryForManagerByteResponse
    
    ''' <summary>
    ''' Same base64 treatment as the other Pending results: the bytes cross the wire as text inside
    ''' one element and come back as a Byte array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingDespatchDeliveryForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PendingDespatchDeliveryForManagerByteResult() As Byte)
        MyBase.New
        Me.PendingDespatchDeliveryForManagerByteResult = PendingDespatchDeliveryForManagerByteResult
    End Sub
End Class

''' <summary>
''' Has no EditorBrowsable flag, unlike the Pending request classes, so it shows in normal member
''' lists. Changes travel as a DataSet, which writes itself as XML together with its schema.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSaveRequest
    
    ''' <summary>
    ''' dsChanges is passed by reference into the message. The DataSet object the caller builds is
    ''' the one that gets serialized when the call is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    ''' <summary>
    ''' DespatchID and IsSucssesfull also appear in DespatchSaveResponse. That is how a message
    ''' contract carries a value that goes out with the call and comes back with the reply. Callers
    ''' should read the values in the response rather than assume the ones they sent still hold.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
        Me.TypeOfDespatch = TypeOfDespatch
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Returns a DataSet as the result together with the two values that also travel in the request.
''' Order 0 is the result, and the echoed members follow at 1 and 2.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSaveResponse
    
    ''' <summary>
    ''' DespatchSaveResult holds the operation's return value. It may differ from the dsChanges sent
    ''' in the request, since the two are separate members of separate messages.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DespatchSaveResult As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DespatchSaveResult As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean)
        MyBase.New
        Me.DespatchSaveResult = DespatchSaveResult
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
    End Sub
End Class

''' <summary>
''' Byte-array counterpart of DespatchSaveRequest, with the same five members in the same order.
''' Only slot 0 changes type: it carries raw bytes instead of a DataSet, and nothing here defines
''' how those bytes are laid out, so sender and service must agree on that format.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSaveByteRequest
    
    ''' <summary>
    ''' Encoded as base64 text like the Pending results. A 3000-byte payload grows to 4000
    ''' characters on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public dsByteChanges() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsByteChanges() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsByteChanges = dsByteChanges
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
        Me.TypeOfDespatch = TypeOfDespatch
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for DespatchSaveByte. It mirrors DespatchSaveResponse, with the result as bytes and
''' DespatchID and IsSucssesfull coming back alongside it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSaveByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DespatchSaveByteResult() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DespatchSaveByteResult() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean)
        MyBase.New
        Me.DespatchSaveByteResult = DespatchSaveByteResult
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
    End Sub
End Class

''' <summary>
''' The largest save request, with nine body members. It sends two DataSets, dsChanges at Order 0
''' and dsConnect at Order 4, each serialized separately inside the wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchSaveRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dsConnect As System.Data.DataSet
    
    ''' <summary>
    ''' sError is sent with the request and appears again in SaleDespatchSaveResponse. Like
    ''' DespatchID and IsSucssesfull, it can come back with a value the caller did not send.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sError As String
    
    ''' <summary>
    ''' SiteID and EmployeeID sit at Order 6 and 7, after the DataSets and sError. strDealerCode
    ''' closes the list at 8.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Nine parameters in Order sequence. The two DataSet arguments sit at positions one and five,
    ''' so swapping them still compiles, since both have the same type, but sends each DataSet under
    ''' the other's element.
    ''' </summary>
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnect As System.Data.DataSet, ByVal sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
        Me.TypeOfDespatch = TypeOfDespatch
        Me.dsConnect = dsConnect
        Me.sError = sError
        Me.SiteID = SiteID
        Me.EmployeeID = EmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Returns the result DataSet plus three members shared with the request: DespatchID, IsSucssesfull
''' and sError, at Order 1 to 3.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchSaveResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleDespatchSaveResult As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    ''' <summary>
    ''' sError is the only string coming back. After deserialization it can be Nothing when the
    ''' reply carries no value for it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sError As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleDespatchSaveResult As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal sError As String)
        MyBase.New
        Me.SaleDespatchSaveResult = SaleDespatchSaveResult
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
        Me.sError = sError
    End Sub
End Class

''' <summary>
''' Request for saving one despatch detail. It carries a DataSet and four Integer identifiers before
''' TypeOfDespatch and strDealerCode.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchDetailSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchDetailSaveRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    ''' <summary>
    ''' DespatchDetailID is also returned in DespatchDetailSaveResponse. DespatchID is not, so only
    ''' the detail identifier comes back with the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DespatchDetailID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public LocationID As Integer
    
    ''' <summary>
    ''' DestinationSiteID sits at Order 5, next to SiteID and LocationID. All three are plain
    ''' Integers, so a positional call that swaps them compiles without complaint.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DestinationSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eight parameters matching Order 0 through 7. Five of them are consecutive Integers, so named
    ''' arguments are the safer way to call it.
    ''' </summary>
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DestinationSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.DespatchID = DespatchID
        Me.DespatchDetailID = DespatchDetailID
        Me.SiteID = SiteID
        Me.LocationID = LocationID
        Me.DestinationSiteID = DestinationSiteID
        Me.TypeOfDespatch = TypeOfDespatch
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The reply holds a result DataSet and the DespatchDetailID value at Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchDetailSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchDetailSaveResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DespatchDetailSaveResult As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchDetailID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DespatchDetailSaveResult As System.Data.DataSet, ByVal DespatchDetailID As Integer)
        MyBase.New
        Me.DespatchDetailSaveResult = DespatchDetailSaveResult
        Me.DespatchDetailID = DespatchDetailID
    End Sub
End Class

''' <summary>
''' The only request here with a message header. Its cCalritroAuthentication value goes into the
''' SOAP header, while the fifteen remaining members fill the wrapped body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchPrintLoadData", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DespatchPrintLoadDataRequest
    
    ''' <summary>
    ''' A header member has no Order and is not part of the wrapper element. It is written in the
    ''' SOAP header under this namespace, separately from the body members.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Seven Boolean flags occupy Order 0 to 6, each sent as its own element. Under the
    ''' parameterless constructor every flag starts as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public bPrintInvoice As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bPrintDespatch As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bPrintCashBack As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public bPrintTermsAndConditions As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public bPrintLable As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bPrintConnectionList As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public bPrintConnection As Boolean
    
    ''' <summary>
    ''' InvoiceID, DespatchID, SaleOrderID, DeliveryMethodID, CustomerID and WorkStationID follow
    ''' the flags at Order 7 to 12. Each one starts at 0 unless it is assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public InvoiceID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public DeliveryMethodID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public WorkStationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' bExportSerials is the last body member at Order 14. It comes after strDealerCode, not with
    ''' the print flags, so it is also the constructor's last argument.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bExportSerials As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The header value comes first, then the body values in Order sequence. That makes sixteen
    ''' parameters, of which eight are Booleans, so a positional call that shifts one flag sets the
    ''' wrong print option without a compile error.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal bPrintInvoice As Boolean, ByVal bPrintDespatch As Boolean, ByVal bPrintCashBack As Boolean, ByVal bPrintTermsAndConditions As Boolean, ByVal bPrintLable As Boolean, ByVal bPrintConnectionList As Boolean, ByVal bPrintConnection As Boolean, ByVal InvoiceID As Integer, ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal DeliveryMethodID As Integer, ByVal CustomerID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal bExportSerials As Boolean)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.bPrintInvoice = bPrintInvoice
        Me.bPrintDespatch = bPrintDespatch
        Me.bPrintCashBack = bPrintCashBack
        Me.bPrintTermsAndConditions = bPrintTermsAndConditions
        Me.bPrintLable = bPrintLable
        Me.bPrintConnectionList = bPrintConnectionList
        Me.bPrintConnection = bPrintConnection
        Me.InvoiceID = InvoiceID
        Me.DespatchID = DespatchID
        Me.SaleOrderID = SaleOrderID
        Me.DeliveryMethodID = DeliveryMethodID
        Me.CustomerID = CustomerID
        Me.WorkStationID = WorkStationID
        Me.strDealerCode = strDealerCode
        Me.bExportSerials = bExportSerials
    End Sub
End Class

''' <summary>
''' The single body member returns a DataSet. No header is declared in the reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchPrintLoadDataResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DespatchPrintLoadDataResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DespatchPrintLoadDataResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DespatchPrintLoadDataResult As System.Data.DataSet)
        MyBase.New
        Me.DespatchPrintLoadDataResult = DespatchPrintLoadDataResult
    End Sub
End Class

''' <summary>
''' Request with six body members: three Integers, one Boolean and two strings. It has no header and
''' no EditorBrowsable flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchListBySaleOrderIDLockSaleOrderForDespatch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchListBySaleOrderIDLockSaleOrderForDespatchRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' IsLockOrReleale is one Boolean sent as its own element. How True and False are acted on is
    ''' decided by the service, not by this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public IsLockOrReleale As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public Description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow Order 0 to 5. Description and strDealerCode are both Strings at the end,
    ''' so swapping them compiles but sends each value under the other's element name.
    ''' </summary>
    Public Sub New(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String)
        MyBase.New
        Me.SaleOrderID = SaleOrderID
        Me.TypeOfDespatch = TypeOfDespatch
        Me.EmployeeID = EmployeeID
        Me.IsLockOrReleale = IsLockOrReleale
        Me.Description = Description
        Me.strDealerCode = strDealerCode
    End Sub
End Class
