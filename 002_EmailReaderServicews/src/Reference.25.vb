' Defines wrapped SOAP message contracts for WCF. Request classes carry search filters as ordered
' body members. Response classes carry a single result: either a byte array sent as base64 text,
' or a DataSet. A request and its reply relate only through their WrapperName values (X and
' XResponse), which set the outer XML element names, so class names such as
' SaleOrderSearchForManagerImprovedWithAddPara1 need not match them. No state is shared between
' instances. A serializer builds each one with the parameterless constructor and then fills the
' public fields, while the other constructor lets calling code set every field in one call.
Option Strict On
Option Explicit On

Imports System.Data


''' <summary>
''' Wrapped reply contract. IsWrapped puts the single body member inside an element named by
''' WrapperName in the given namespace. The class can be renamed freely, but changing WrapperName or
''' WrapperNamespace stops it matching the service's reply. DebuggerStepThrough makes the debugger
''' step over these constructors, and EditorBrowsable Advanced can hide the type from IntelliSense
''' lists.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedByteResponse
    
    ''' <summary>
    ''' The base64Binary data type makes the XmlSerializer write the array as base64 text, which is
    ''' a third larger than the raw bytes: a 300-byte result travels as 400 characters. If the reply
    ''' lacks this element, the field keeps its default of Nothing, so check it before reading
    ''' Length.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchForManagerImprovedByteResult() As Byte
    
    ''' <summary>
    ''' The XmlSerializer needs a public parameterless constructor to create an empty instance
    ''' before it assigns fields. Removing this constructor would stop replies from being
    ''' deserialized in that format.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The caller's array reference is stored as is, not copied. Later writes to the passed array
    ''' are therefore visible through this field.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchForManagerImprovedByteResult = SaleOrderSearchForManagerImprovedByteResult
    End Sub
End Class

''' <summary>
''' Request wrapper with eleven body members, Order 0 through 10. The wrapper element lists its
''' children in that sequence. Renumbering a member, or inserting one anywhere but after Order 10,
''' shifts every later element and breaks agreement with the service.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedWithAddPara", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedWithAddPara
    
    ''' <summary>
    ''' Element names come from the field names because no Name is given. That is why iSiteID here
    ''' and SiteID in SaleOrderSearchForCustomerRetail are different elements on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    ''' <summary>
    ''' Integer fields are value types and cannot be left unset. An instance built with the
    ''' parameterless constructor holds 0 here until a value is assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iOrderStatusID As Integer
    
    ''' <summary>
    ''' This field has no i prefix, unlike its neighbours. Its element is named ChannelID, whereas
    ''' the retail requests further down use iChannelID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    ''' <summary>
    ''' Named EmployeeID here, but iEmployeeID in the SaleOrderSearchByte family. The two spellings
    ''' are distinct elements and must not be unified.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iSaleOrderTypeID As Integer
    
    ''' <summary>
    ''' String fields default to Nothing. This contract calls the field DealerCode, while the
    ''' SaleOrderSearchByte contracts use strDealerCode, so each wrapper keeps its own spelling.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' An Integer at Order 6, sitting between two strings. Positional constructor calls must
    ''' respect this interleaving.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iWithSaleOrderValue As Integer
    
    ''' <summary>
    ''' sProductCode, sSaleOrderRef and sCustomerDealer are three adjacent strings at Orders 7 to 9.
    ''' Passing them in the wrong order to the constructor still compiles.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sCustomerDealer As String
    
    ''' <summary>
    ''' Last member of this wrapper at Order 10. SaleOrderSearchForManagerImprovedByteAddPara is the
    ''' same list without this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDealerCategoryID As Integer
    
    ''' <summary>
    ''' Empty instance for the serializer. All seven Integer fields start at 0 and all four String
    ''' fields start at Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow the Order values 0 to 10 one for one, so a positional call lines up
    ''' with the wire sequence. With seven Integer and four String parameters interleaved, swapping
    ''' two arguments of the same type still compiles.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iOrderStatusID = iOrderStatusID
        Me.ChannelID = ChannelID
        Me.EmployeeID = EmployeeID
        Me.iSaleOrderTypeID = iSaleOrderTypeID
        Me.DealerCode = DealerCode
        Me.iWithSaleOrderValue = iWithSaleOrderValue
        Me.sProductCode = sProductCode
        Me.sSaleOrderRef = sSaleOrderRef
        Me.sCustomerDealer = sCustomerDealer
        Me.iDealerCategoryID = iDealerCategoryID
    End Sub
End Class

''' <summary>
''' Reply to SaleOrderSearchForManagerImprovedWithAddPara. The class name ends in 1 while the
''' WrapperName ends in Response, and only the WrapperName is matched on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedWithAddParaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedWithAddPara1
    
    ''' <summary>
    ''' Unlike the byte-array replies, this member is a System.Data.DataSet, which writes itself to
    ''' XML as schema plus data. The field stays Nothing if the reply omits the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderSearchForManagerImprovedWithAddParaResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's DataSet reference without copying it. Changes made to that DataSet
    ''' afterwards show through this field.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForManagerImprovedWithAddParaResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderSearchForManagerImprovedWithAddParaResult = SaleOrderSearchForManagerImprovedWithAddParaResult
    End Sub
End Class

''' <summary>
''' Request wrapper with the same ten leading members, in the same Order, as
''' SaleOrderSearchForManagerImprovedWithAddPara, but with no iDealerCategoryID, so it ends at Order
''' 9. Its reply wrapper name adds Response and is held by
''' SaleOrderSearchForManagerImprovedByteAddPara1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedByteAddPara
    
    ''' <summary>
    ''' Order 0 opens the wrapper. The sequence from here to sCustomerDealer at Order 9 must stay
    ''' aligned with SaleOrderSearchForManagerImprovedByteAddPara2, which shares it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iOrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iSaleOrderTypeID As Integer
    
    ''' <summary>
    ''' Spelled DealerCode in this family of requests, not strDealerCode. The element name follows
    ''' the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iWithSaleOrderValue As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sSaleOrderRef As String
    
    ''' <summary>
    ''' Final member at Order 9. Appending a field would require a matching Order 10 on the service
    ''' side, which is what SaleOrderSearchForManagerImprovedByteAddPara2 already carries.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sCustomerDealer As String
    
    ''' <summary>
    ''' Used by the serializer. Integer fields read 0 and String fields read Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Ten parameters in Order 0 to 9 sequence. The only difference from the WithAddPara
    ''' constructor is the missing trailing iDealerCategoryID argument.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iOrderStatusID = iOrderStatusID
        Me.ChannelID = ChannelID
        Me.EmployeeID = EmployeeID
        Me.iSaleOrderTypeID = iSaleOrderTypeID
        Me.DealerCode = DealerCode
        Me.iWithSaleOrderValue = iWithSaleOrderValue
        Me.sProductCode = sProductCode
        Me.sSaleOrderRef = sSaleOrderRef
        Me.sCustomerDealer = sCustomerDealer
    End Sub
End Class

''' <summary>
''' Reply holder for SaleOrderSearchForManagerImprovedByteAddPara. The class name ends in 1, but the
''' wire name is the WrapperName ending in Response.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddParaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedByteAddPara1
    
    ''' <summary>
    ''' The only body member, written as base64 text. A 3-byte array becomes 4 characters, and an
    ''' absent element leaves Nothing rather than an empty array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchForManagerImprovedByteAddParaResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the passed array by reference.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteAddParaResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchForManagerImprovedByteAddParaResult = SaleOrderSearchForManagerImprovedByteAddParaResult
    End Sub
End Class

''' <summary>
''' Despite the 2 suffix, this is a request, not a reply. It repeats
''' SaleOrderSearchForManagerImprovedByteAddPara member for member and appends iDealerCategoryID at
''' Order 10. That gives it the same eleven members as the WithAddPara request, but with a
''' byte-array reply instead of a DataSet.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara2", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedByteAddPara2
    
    ''' <summary>
    ''' Orders 0 to 9 match SaleOrderSearchForManagerImprovedByteAddPara exactly. Only the wrapper
    ''' name and the extra trailing member tell the two requests apart.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iOrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iSaleOrderTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iWithSaleOrderValue As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sCustomerDealer As String
    
    ''' <summary>
    ''' The added member. Because it has the highest Order, it is written last inside the wrapper,
    ''' after sCustomerDealer.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDealerCategoryID As Integer
    
    ''' <summary>
    ''' Empty instance for the serializer. iDealerCategoryID reads 0 until set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eleven parameters matching Orders 0 to 10. The argument list is identical in type and order
    ''' to the SaleOrderSearchForManagerImprovedWithAddPara constructor.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iOrderStatusID = iOrderStatusID
        Me.ChannelID = ChannelID
        Me.EmployeeID = EmployeeID
        Me.iSaleOrderTypeID = iSaleOrderTypeID
        Me.DealerCode = DealerCode
        Me.iWithSaleOrderValue = iWithSaleOrderValue
        Me.sProductCode = sProductCode
        Me.sSaleOrderRef = sSaleOrderRef
        Me.sCustomerDealer = sCustomerDealer
        Me.iDealerCategoryID = iDealerCategoryID
    End Sub
End Class

''' <summary>
''' Reply for the ByteAddPara2 request. Its name is that class name with 1 appended, so the trailing
''' 21 is not a number in any sequence.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara2Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedByteAddPara21
    
    ''' <summary>
    ''' Base64-encoded result bytes, Nothing if the element is missing from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchForManagerImprovedByteAddPara2Result() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference without copying it.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteAddPara2Result() As Byte)
        MyBase.New
        Me.SaleOrderSearchForManagerImprovedByteAddPara2Result = SaleOrderSearchForManagerImprovedByteAddPara2Result
    End Sub
End Class

''' <summary>
''' Here the class name carries a Request suffix while the WrapperName does not. Twelve members,
''' Order 0 to 11: two reference strings, site and status IDs, a date range, text filters, the
''' employee ID, Mobile, and finally strDealerCode.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchByteRequest
    
    ''' <summary>
    ''' sSaleOrderRef and sInvoiceRef lead this wrapper at Orders 0 and 1. The manager search
    ''' requests place sSaleOrderRef at Order 8 instead.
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
    ''' Date is a value type, so this field can never be Nothing. If the parameterless constructor
    ''' is used and neither date is set, both dtStartDate and dtEndDate are sent holding
    ''' Date.MinValue.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dtStartDate As Date
    
    ''' <summary>
    ''' The code puts no check on the two dates. A dtEndDate earlier than dtStartDate is sent
    ''' exactly as given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public dtEndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sPostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCustomerName As String
    
    ''' <summary>
    ''' The i prefix makes this element iEmployeeID, distinct from EmployeeID in the manager
    ''' searches.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iEmployeeID As Integer
    
    ''' <summary>
    ''' Mobile is a plain String with no prefix. The element name is exactly Mobile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public Mobile As String
    
    ''' <summary>
    ''' The last member at Order 11. SaleOrderSearchByteRetailRequest inserts iChannelID before it,
    ''' moving it to Order 12.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Empty instance for the serializer. Strings start at Nothing, Integers at 0, and Dates at
    ''' Date.MinValue.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twelve parameters in Order sequence. Five adjacent strings (sProductCode, sPostCode,
    ''' sCustomerName, then Mobile after iEmployeeID) make positional mix-ups easy to miss.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String)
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
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply wrapper for SaleOrderSearchByte, holding one base64 byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchByteResponse
    
    ''' <summary>
    ''' Written as base64 text, four characters for every three bytes. Nothing when the element is
    ''' absent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchByteResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchByteResult = SaleOrderSearchByteResult
    End Sub
End Class

''' <summary>
''' Matches SaleOrderSearchByteRequest through Order 10, then inserts iChannelID at Order 11, which
''' pushes strDealerCode to 12. Code that fills both requests from the same data must account for
''' that shift.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchByteRetailRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sInvoiceRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iOrderStatusID As Integer
    
    ''' <summary>
    ''' A Date value type that defaults to Date.MinValue when left unset, exactly as in
    ''' SaleOrderSearchByteRequest.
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
    
    ''' <summary>
    ''' The member that separates this wrapper from SaleOrderSearchByte. It is an Integer, so it
    ''' sends 0 unless assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public iChannelID As Integer
    
    ''' <summary>
    ''' Now at Order 12, one place later than in SaleOrderSearchByteRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Empty instance for the serializer, with iChannelID at 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirteen parameters. The call differs from the SaleOrderSearchByteRequest constructor only
    ''' by an Integer placed before the final dealer-code string.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String)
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
        Me.iChannelID = iChannelID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply wrapper for SaleOrderSearchByteRetail, with a single base64 byte-array member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchByteRetailResponse
    
    ''' <summary>
    ''' Nothing unless the reply contains the element. Each 3 bytes arrive as 4 base64 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchByteRetailResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the passed array by reference.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchByteRetailResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchByteRetailResult = SaleOrderSearchByteRetailResult
    End Sub
End Class

''' <summary>
''' Seventeen members, Order 0 to 16. The first twelve repeat SaleOrderSearchByteRetailRequest up to
''' iChannelID. Three Boolean flags and sProductBarCode follow, and strDealerCode moves to the end
''' at Order 16.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnSaleOrderSearchByteRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReturnSaleOrderSearchByteRetailRequest
    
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
    
    ''' <summary>
    ''' Same position as in the retail search request. Everything after this point is specific to
    ''' this wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public iChannelID As Integer
    
    ''' <summary>
    ''' Boolean fields default to False. With the parameterless constructor, all three flags are
    ''' sent as False unless assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public bOnlyReturnable As Boolean
    
    ''' <summary>
    ''' bReturnsOnly and bOnlyReturnable are separate elements. The code does not stop both from
    ''' being True at once.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public bReturnsOnly As Boolean
    
    ''' <summary>
    ''' Also present in SaleOrderSearchForCustomerRetail, where it sits at Order 8.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bAllTypes As Boolean
    
    ''' <summary>
    ''' A separate element from sProductCode at Order 6. Both are sent, and either may be Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public sProductBarCode As String
    
    ''' <summary>
    ''' The last member at Order 16, after every flag and the barcode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Empty instance for the serializer. The Booleans read False, the Integers 0, the Dates
    ''' Date.MinValue, and the Strings Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seventeen parameters in Order sequence. The three Booleans are adjacent, so passing them in
    ''' the wrong order compiles silently and changes which filter is sent.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String)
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
        Me.iChannelID = iChannelID
        Me.bOnlyReturnable = bOnlyReturnable
        Me.bReturnsOnly = bReturnsOnly
        Me.bAllTypes = bAllTypes
        Me.sProductBarCode = sProductBarCode
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply wrapper for ReturnSaleOrderSearchByteRetail.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnSaleOrderSearchByteRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReturnSaleOrderSearchByteRetailResponse
    
    ''' <summary>
    ''' A single base64 byte-array member, Nothing if the reply omits it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ReturnSaleOrderSearchByteRetailResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference, not a copy.
    ''' </summary>
    Public Sub New(ByVal ReturnSaleOrderSearchByteRetailResult() As Byte)
        MyBase.New
        Me.ReturnSaleOrderSearchByteRetailResult = ReturnSaleOrderSearchByteRetailResult
    End Sub
End Class

''' <summary>
''' The class name equals the WrapperName here. Ten members, Order 0 to 9. Most fields drop the i,
''' dt and s prefixes (CustomerID, SiteID, StartDate, ProductCode), so their element names differ
''' from the other requests, while bAllTypes and strDealerCode keep theirs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerRetail
    
    ''' <summary>
    ''' Order 0 is a customer ID. The other search requests lead with site IDs or reference strings
    ''' instead.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    ''' <summary>
    ''' SiteID without a prefix. This element name differs from iSiteID elsewhere in this document.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public OrderStatusID As Integer
    
    ''' <summary>
    ''' A Date value type. StartDate and EndDate both hold Date.MinValue when left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public StartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public EndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' The Integer ChannelID comes after EmployeeID here. In the retail search requests, iChannelID
    ''' follows Mobile instead.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ChannelID As Integer
    
    ''' <summary>
    ''' Defaults to False. Same spelling as the flag in ReturnSaleOrderSearchByteRetailRequest, but
    ''' at Order 8 rather than 14.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public bAllTypes As Boolean
    
    ''' <summary>
    ''' The last member at Order 9, with its str prefix kept.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Empty instance for the serializer. Integers read 0, Dates Date.MinValue, bAllTypes False,
    ''' and Strings Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Ten parameters matching Orders 0 to 9. The three leading Integers and the three after
    ''' ProductCode (EmployeeID, ChannelID, then the Boolean) make misplaced arguments easy to
    ''' overlook.
    ''' </summary>
    Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String)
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
        Me.strDealerCode = strDealerCode
    End Sub
End Class
