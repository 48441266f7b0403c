' Defines the message contracts for five sale order search operations of a SOAP web service. Each
' operation has a request class, whose public fields become the ordered elements of the request
' body, and a matching response class, which carries the result as one byte array. A caller fills
' a request, either with the full constructor or field by field after the empty one. The service
' channel writes it inside the wrapper element named in its MessageContractAttribute and reads the
' reply into the paired response class. The classes share no state and call no other code. Option
' Strict Off allows implicit narrowing conversions and late binding here, while Option Explicit On
' still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Request for the SaleOrderSearchChannelByteWithNote operation. IsWrapped True puts the eighteen
''' body fields (Orders 0 to 17) under one element, whose name is WrapperName, in the wrapper
''' namespace. The other attributes make the debugger step over this class and keep it out of
''' default IntelliSense lists.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNote", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNoteRequest
    
    ''' <summary>
    ''' Each body member's element name is its field name, and its position in the body comes from
    ''' Order, counted from 0, so this field is the first child of the wrapper. Renaming a field or
    ''' changing an Order value changes the XML that is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sSaleOrderRef As String
    
    ''' <summary>
    ''' Strings left unassigned hold Nothing. Nothing in this class checks for empty or missing text
    ''' before the request is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sInvoiceRef As String
    
    ''' <summary>
    ''' Integer fields are value types, so an unset one still holds 0 when the request is
    ''' serialized. In the same way, Boolean fields hold False and Date fields hold Date's default
    ''' value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iOrderStatusID As Integer
    
    ''' <summary>
    ''' The start and end dates are plain Date values, so neither can be absent. Nothing in this
    ''' class checks that dtStartDate comes before dtEndDate.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dtStartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public dtEndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sPostCode As String
    
    ''' <summary>
    ''' The customer name, post code and product code are all free-form strings that are passed
    ''' through unchanged. This class does no trimming, casing or validation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCustomerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public Mobile As String
    
    ''' <summary>
    ''' ChannelID appears at Order 11 in every request class in this file, just after Mobile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public CustomerCode As String
    
    ''' <summary>
    ''' The element name is taken from the field name exactly as spelled. The name must match what
    ''' the service expects, so it must not change on one side only.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public CustomerOrderReferenece As String
    
    ''' <summary>
    ''' Note and LoginUser, at Orders 14 and 15, appear in four of the five requests. They are
    ''' absent only from SaleOrderSearchChannelByteRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' bStartWith has Order 16 here, 18 in SaleOrderSearchChannelByteWithNoteforAllTypesRequest and
    ''' 22 in SaleOrderSearchChannelByteWithNoteforAllTypeRequest. A field with the same name
    ''' therefore sits at a different position in each operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public bStartWith As Boolean
    
    ''' <summary>
    ''' strDealerCode is the last element of every request class here. Its Order is 17 in this
    ''' class, and 18, 19, 24 and 14 in the four that follow.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Empty constructor. Every field keeps its type default (Nothing, 0, False or the default
    ''' Date), so a caller can set only the fields it needs before sending.
    ''' </summary>
    Public Sub New()
        ' The class declares no base type, so this call runs Object's constructor.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Full constructor. Its parameters follow the same sequence as the Order values, so a
    ''' positional call lines up with the body layout. For example, the seventeenth argument is
    ''' bStartWith, at Order 16.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
        MyBase.New
        ' Each parameter has the same name as a field, so Me. is what makes the left side refer to
        ' the field. Without it, each statement would assign the parameter to itself and leave the
        ' field at its default.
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
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.bStartWith = bStartWith
        ' This is the last assignment, so after construction all eighteen body fields hold the
        ' caller's values.
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to SaleOrderSearchChannelByteWithNote. Its wrapper name is the request's wrapper name with
''' Response appended, and its single body member holds the whole result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNoteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNoteResponse
    
    ''' <summary>
    ''' XmlElementAttribute with DataType base64Binary types the element as xs:base64Binary. The
    ''' bytes therefore travel as base64 text inside the element and become an array again when
    ''' read. Nothing in this class interprets the bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteWithNoteResult() As Byte
    
    ''' <summary>
    ''' Builds a response with no result. The array field stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderSearchChannelByteWithNoteResult() As Byte)
        MyBase.New
        ' Stores the array reference that was passed in, not a copy. Later changes to the caller's
        ' array show through this field.
        Me.SaleOrderSearchChannelByteWithNoteResult = SaleOrderSearchChannelByteWithNoteResult
    End Sub
End Class

''' <summary>
''' Request for SaleOrderSearchChannelByteWithNotes. Its wrapper name differs from the previous
''' request's only by the trailing s. The wrapper element names the operation, so the two classes
''' are not interchangeable even though their first sixteen fields (Orders 0 to 15) match.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNotes", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNotesRequest
    
    ''' <summary>
    ''' The field list, namespace and Orders 0 to 15 repeat the WithNote request exactly, so a
    ''' change to a shared field has to be made in each class that carries it.
    ''' </summary>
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
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' bShowAll and bSaleSearchCall take Orders 16 and 17, where the WithNote request has
    ''' bStartWith. This pushes strDealerCode to Order 18.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' This class has no bStartWith field, so it sends no element with that name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public bSaleSearchCall As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Nineteen parameters in Order sequence. The two added Boolean flags sit between LoginUser and
    ''' strDealerCode.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String)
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
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.bShowAll = bShowAll
        Me.bSaleSearchCall = bSaleSearchCall
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to SaleOrderSearchChannelByteWithNotes. It has the same one-array shape as the other
''' responses, under its own wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNotesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNotesResponse
    
    ''' <summary>
    ''' The result member's name is the operation name with Result appended. Every response class in
    ''' this file follows this pattern, and the name becomes the element read from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteWithNotesResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response be built directly from an existing byte array, which is stored as given.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchChannelByteWithNotesResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchChannelByteWithNotesResult = SaleOrderSearchChannelByteWithNotesResult
    End Sub
End Class

''' <summary>
''' Request for SaleOrderSearchChannelByteWithNoteforAllTypes, with twenty body members at Orders 0
''' to 19. Its wrapper name ends in s, which is what separates it from the wider forAllType request
''' further down.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNoteforAllTypes", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNoteforAllTypesRequest
    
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
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' AllTypes and bWithInvoiceDetails follow LoginUser at Orders 16 and 17. bStartWith moves to
    ''' 18 and strDealerCode to 19.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public AllTypes As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public bWithInvoiceDetails As Boolean
    
    ''' <summary>
    ''' This class has bStartWith but neither bShowAll nor bSaleSearchCall.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public bStartWith As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twenty parameters in Order sequence. Three Booleans sit next to each other (AllTypes,
    ''' bWithInvoiceDetails, bStartWith), so swapping two of them still compiles and sends the wrong
    ''' flags.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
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
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.AllTypes = AllTypes
        Me.bWithInvoiceDetails = bWithInvoiceDetails
        Me.bStartWith = bStartWith
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to SaleOrderSearchChannelByteWithNoteforAllTypes. It holds one base64-typed byte array as
''' its only body member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNoteforAllTypesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNoteforAllTypesResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteWithNoteforAllTypesResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderSearchChannelByteWithNoteforAllTypesResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchChannelByteWithNoteforAllTypesResult = SaleOrderSearchChannelByteWithNoteforAllTypesResult
    End Sub
End Class

''' <summary>
''' Request for SaleOrderSearchChannelByteWithNoteforAllType, the widest request in this file, with
''' twenty-five members at Orders 0 to 24. It carries every flag used by the other requests and adds
''' SupplierResponseStatus, SaleOrderType and sPORef.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNoteforAllType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNoteforAllTypeRequest
    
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
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' Orders 16 and 17 match the forAllTypes request. From Order 18 onward the layouts differ, so
    ''' code written against one class will not fit the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public AllTypes As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public bWithInvoiceDetails As Boolean
    
    ''' <summary>
    ''' bSaleSearchCall and bShowAll appear here in the reverse of their order in the WithNotes
    ''' request, at 18 then 19.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public bSaleSearchCall As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' SupplierResponseStatus and SaleOrderType are plain Integers with no range check in this
    ''' class. If a caller leaves them unset, they are serialized as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public SupplierResponseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public SaleOrderType As Integer
    
    ''' <summary>
    ''' bStartWith is at Order 22 here, after the two Integers, unlike its position in any other
    ''' request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public bStartWith As Boolean
    
    ''' <summary>
    ''' sPORef, at Order 23, exists only in this request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public sPORef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twenty-five parameters in Order sequence. Booleans fill positions 17 to 20 and 23 of the
    ''' call, so a swapped pair still compiles. The argument order must therefore be checked against
    ''' the Order values.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String)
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
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.AllTypes = AllTypes
        Me.bWithInvoiceDetails = bWithInvoiceDetails
        Me.bSaleSearchCall = bSaleSearchCall
        Me.bShowAll = bShowAll
        Me.SupplierResponseStatus = SupplierResponseStatus
        Me.SaleOrderType = SaleOrderType
        Me.bStartWith = bStartWith
        Me.sPORef = sPORef
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to SaleOrderSearchChannelByteWithNoteforAllType. Its wrapper name has no s, which matches
''' its request.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteWithNoteforAllTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteWithNoteforAllTypeResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteWithNoteforAllTypeResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderSearchChannelByteWithNoteforAllTypeResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchChannelByteWithNoteforAllTypeResult = SaleOrderSearchChannelByteWithNoteforAllTypeResult
    End Sub
End Class

''' <summary>
''' Request for SaleOrderSearchChannelByte, the narrowest request here, with fifteen members at
''' Orders 0 to 14. It has no Note, no LoginUser and no Boolean flags.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteRequest
    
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
    
    ''' <summary>
    ''' strDealerCode follows CustomerOrderReferenece directly at Order 14 because this request has
    ''' none of the Note, LoginUser or flag fields.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fifteen parameters, matching Orders 0 to 14 one for one.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String)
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
    End Sub
End Class

''' <summary>
''' Reply to SaleOrderSearchChannelByte. Like every response here, it carries only the result array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderSearchChannelByteResponse
    
    ''' <summary>
    ''' The reply element is read into this array. The array is Nothing if the reply carries no
    ''' content for the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a SaleOrderSearchChannelByteResponse be built in code from an existing array, for
    ''' example when the reply is assembled without the channel.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchChannelByteResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchChannelByteResult = SaleOrderSearchChannelByteResult
    End Sub
End Class
