' Defines wrapped SOAP message contracts for a remote service, one class per request or reply
' message. Each class's public fields become child elements of a single wrapper element. That
' element is named by WrapperName, not by the class name, and its fields appear in the sequence
' given by each member's Order value. Request types are filled field by field or through their
' full constructor, and each reply is read back into the matching response type. A response's
' result is either a Boolean, a DataSet or a base64 byte array. Three request types also carry an
' authentication object as a SOAP header outside the body, and no type holds shared state or any
' logic beyond copying constructor arguments into fields.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members. IsWrapped true places both
''' Boolean fields inside one DBUpdateAvailableResponse element in the service namespace, so that
''' element name, not the class name, is what the reply has to match.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DBUpdateAvailableResponse
    
    ''' <summary>
    ''' Order 0 puts the Boolean result first inside the wrapper. The Order values, not the order in
    ''' which fields are declared, fix the element sequence used for the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DBUpdateAvailableResult As Boolean
    
    ''' <summary>
    ''' The mandatory flag comes back as a second body element beside the result, so one reply
    ''' carries both values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bIsMandatory As Boolean
    
    ''' <summary>
    ''' Leaves both fields False, the Boolean default, until they are assigned or filled from a
    ''' reply.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter names equal field names, so each assignment needs Me to reach the field; without
    ''' Me the parameter would be assigned to itself and the field would stay False.
    ''' </summary>
    Public Sub New(ByVal DBUpdateAvailableResult As Boolean, ByVal bIsMandatory As Boolean)
        MyBase.New
        Me.DBUpdateAvailableResult = DBUpdateAvailableResult
        Me.bIsMandatory = bIsMandatory
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableWithDetails", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DBUpdateAvailableWithDetailsRequest
    
    ''' <summary>
    ''' Request wrapper DBUpdateAvailableWithDetails sends the mandatory flag, a DataSet and a
    ''' dealer code as body elements at Order 0, 1 and 2, with no authentication header.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public bIsMandatory As Boolean
    
    ''' <summary>
    ''' The DataSet is serialized into the body, so its tables and rows are written into the message
    ''' rather than an object reference; the same field name appears again in the response contract.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsDealerDetails As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as given, not a copy, so anything the caller changes in that
    ''' DataSet before the message is serialized is part of the request.
    ''' </summary>
    Public Sub New(ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.bIsMandatory = bIsMandatory
        Me.dsDealerDetails = dsDealerDetails
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableWithDetailsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DBUpdateAvailableWithDetailsResponse
    
    ''' <summary>
    ''' Besides the Boolean result, this reply carries bIsMandatory and dsDealerDetails, the same
    ''' two names the request sends. A caller therefore reads the returned values from this object,
    ''' not from the request object it built.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DBUpdateAvailableWithDetailsResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bIsMandatory As Boolean
    
    ''' <summary>
    ''' When a reply is read, this DataSet is a new object built from the message body, separate
    ''' from the one placed in the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dsDealerDetails As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the body Order sequence 0 to 2: the result first, then the flag, then the
    ''' DataSet.
    ''' </summary>
    Public Sub New(ByVal DBUpdateAvailableWithDetailsResult As Boolean, ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet)
        MyBase.New
        Me.DBUpdateAvailableWithDetailsResult = DBUpdateAvailableWithDetailsResult
        Me.bIsMandatory = bIsMandatory
        Me.dsDealerDetails = dsDealerDetails
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectAfterDispatchComplete", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ConnectionSearchForConnectAfterDispatchCompleteRequest
    
    ''' <summary>
    ''' MessageHeader moves the authentication object out of the wrapper body into the SOAP header,
    ''' which is why it has no Order. In this file only this request, the WhenDispatching request
    ''' and the ShiftEndSelect_Au request carry such a header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As ws.cCalritroAuthentication

    ''' <summary>
    ''' DespatchID holds Order 0. The WhenDispatching request puts SaleOrderID in the same slot and
    ''' repeats the other five body fields, so the two requests differ only in wrapper name and this
    ''' first element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public AllConnection As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' Field names are used as element names on the wire, so a spelling such as LogedInEmployeeID
    ''' has to stay exactly as it is to match the element the service reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves the header Nothing, every Integer 0, AllConnection False and DealerCode Nothing; a
    ''' caller using this constructor sets each field before the request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The header object comes first in the argument list, then the body fields in their Order
    ''' sequence 0 to 5.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal DespatchID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.DespatchID = DespatchID
        Me.ConnectionStatusID = ConnectionStatusID
        Me.AllConnection = AllConnection
        Me.SiteID = SiteID
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.DealerCode = DealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectAfterDispatchCompleteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ConnectionSearchForConnectAfterDispatchCompleteResponse
    
    ''' <summary>
    ''' The reply has a single body element, a DataSet, inside a wrapper named after the operation
    ''' with Response appended.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionSearchForConnectAfterDispatchCompleteResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the DataSet reference it is given; no copy is made.
    ''' </summary>
    Public Sub New(ByVal ConnectionSearchForConnectAfterDispatchCompleteResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionSearchForConnectAfterDispatchCompleteResult = ConnectionSearchForConnectAfterDispatchCompleteResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectWhenDispatching", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ConnectionSearchForConnectWhenDispatchingRequest

    ''' <summary>
    ''' Same header field as in the AfterDispatchComplete request, with the same name and namespace,
    ''' so one authentication object can be assigned to both request types.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As ws.cCalritroAuthentication

    ''' <summary>
    ''' SaleOrderID sits at Order 0 where the AfterDispatchComplete request has DespatchID; fields 1
    ''' to 5 match that request one for one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public AllConnection As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal SaleOrderID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String)
        ' MyBase.New() with parentheses is the same call as the MyBase.New used elsewhere: both
        ' run the Object constructor before the fields are assigned.
        MyBase.New()
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.SaleOrderID = SaleOrderID
        Me.ConnectionStatusID = ConnectionStatusID
        Me.AllConnection = AllConnection
        Me.SiteID = SiteID
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.DealerCode = DealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectWhenDispatchingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ConnectionSearchForConnectWhenDispatchingResponse
    
    ''' <summary>
    ''' Same shape as the AfterDispatchComplete response: one DataSet result inside its own wrapper
    ''' name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionSearchForConnectWhenDispatchingResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConnectionSearchForConnectWhenDispatchingResult As System.Data.DataSet)
        MyBase.New
        Me.ConnectionSearchForConnectWhenDispatchingResult = ConnectionSearchForConnectWhenDispatchingResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="IncompleteReturnOrderSearchforManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class IncompleteReturnOrderSearchforManagerRequest
    
    ''' <summary>
    ''' No header on this request; all eight values are body elements, with the site and channel
    ''' integers first and the dealer code last at Order 7.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public RestrictedEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sCustomerName As String
    
    ''' <summary>
    ''' Date is a value type, so a request built with the parameterless constructor still carries a
    ''' start date, Date.MinValue (1 January of year 1), rather than no date at all.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public dtStartDate As Date
    
    ''' <summary>
    ''' The end date has the same default as the start date; nothing here checks that the end date
    ''' falls after the start date.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public dtEndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both dates are Date and the three texts are String, so under Option Strict a swapped pair of
    ''' same-typed arguments still compiles and writes the values into the wrong elements.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iChannelID = iChannelID
        Me.RestrictedEmployeeID = RestrictedEmployeeID
        Me.sSaleOrderRef = sSaleOrderRef
        Me.sCustomerName = sCustomerName
        Me.dtStartDate = dtStartDate
        Me.dtEndDate = dtEndDate
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="IncompleteReturnOrderSearchforManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class IncompleteReturnOrderSearchforManagerResponse
    
    ''' <summary>
    ''' The result is a byte array that the XmlElement DataType setting writes as base64 text; for
    ''' example, the three bytes 1, 2 and 3 become the four characters AQID. How the bytes are read
    ''' is left to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public IncompleteReturnOrderSearchforManagerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as given, so the response and the caller share one array.
    ''' </summary>
    Public Sub New(ByVal IncompleteReturnOrderSearchforManagerResult() As Byte)
        MyBase.New
        Me.IncompleteReturnOrderSearchforManagerResult = IncompleteReturnOrderSearchforManagerResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleReturnSearchByteRequest
    
    ''' <summary>
    ''' Thirteen body elements at Order 0 to 12 and no header; text search values, ids and a date
    ''' range go to the service side by side.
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
    ''' The same Date default applies as in the manager search: an unset date travels as
    ''' Date.MinValue, not as a missing element.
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
    
    ''' <summary>
    ''' The field name Mobile is the element name on the wire, and it keeps the position given by
    ''' Order 10 regardless of where fields are declared.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public Mobile As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public RestrictedEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirteen arguments in body Order sequence. Several String parameters sit next to each other
    ''' (sProductCode, sPostCode, sCustomerName), so passing them in the wrong order compiles and
    ''' sends values in the wrong elements.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String)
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
        Me.RestrictedEmployeeID = RestrictedEmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleReturnSearchByteResponse
    
    ''' <summary>
    ''' Byte-array result written as base64 text, like the manager search response; only the wrapper
    ''' and element names differ.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleReturnSearchByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleReturnSearchByteResult() As Byte)
        MyBase.New
        Me.SaleReturnSearchByteResult = SaleReturnSearchByteResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnsSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleReturnsSearchByteRequest
    
    ''' <summary>
    ''' The first twelve elements, Order 0 to 11, have the same names and types as in
    ''' SaleReturnSearchByteRequest. Five more values follow before strDealerCode, which moves from
    ''' Order 12 there to Order 17 here.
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
    Public RestrictedEmployeeID As Integer
    
    ''' <summary>
    ''' The four Boolean flags and iChannelID take Order 12 to 16. Each Boolean is False unless set,
    ''' so a request built with the parameterless constructor sends all four as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public bShowAll As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public bSalesearchCall As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bRetailReturn As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public bStartWith As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eighteen arguments in body Order sequence. Adjacent Booleans such as bShowAll,
    ''' bSalesearchCall and bRetailReturn can be swapped without a compile error, and the values
    ''' would then land in the wrong elements.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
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
        Me.RestrictedEmployeeID = RestrictedEmployeeID
        Me.bShowAll = bShowAll
        Me.bSalesearchCall = bSalesearchCall
        Me.bRetailReturn = bRetailReturn
        Me.iChannelID = iChannelID
        Me.bStartWith = bStartWith
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnsSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleReturnsSearchByteResponse

    ''' <summary>
    ''' Base64 byte-array result in the SaleReturnsSearchByteResponse wrapper; apart from that
    ''' wrapper name, its shape matches the single-search response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleReturnsSearchByteResult() As Byte

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal SaleReturnsSearchByteResult() As Byte)
        MyBase.New
        Me.SaleReturnsSearchByteResult = SaleReturnsSearchByteResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GPAnalysisByCustome", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GPAnalysisByCustome
    
    ''' <summary>
    ''' This request class has the same name as its wrapper element, GPAnalysisByCustome, and its
    ''' reply type is GPAnalysisByCustome1. The Request and Response suffixes used elsewhere in this
    ''' file therefore do not hold for this pair.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dtDateFrom As DateTime
    
    ''' <summary>
    ''' The dates are declared DateTime while the constructor takes Date. In Visual Basic these name
    ''' the same type, so assigning them involves no conversion.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dtDateTo As DateTime
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public intRegionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public intSiteID As Integer
    
    ''' <summary>
    ''' Sent as a plain Integer with no range check here; whatever value the caller sets is written
    ''' into the body at Order 4.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public intAnalysisType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public blUseSpPriceAsCost As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public strCustomerRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strCustomerName As String
    
    ''' <summary>
    ''' Dealer code is the last body element at Order 8, matching its last place in the constructor.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order follows body Order 0 to 8. The region and site ids are adjacent Integer
    ''' parameters, so swapping them compiles and sends each id in the other's element.
    ''' </summary>
    Public Sub New(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal strDealerCode As String)
        MyBase.New
        Me.dtDateFrom = dtDateFrom
        Me.dtDateTo = dtDateTo
        Me.intRegionID = intRegionID
        Me.intSiteID = intSiteID
        Me.intAnalysisType = intAnalysisType
        Me.blUseSpPriceAsCost = blUseSpPriceAsCost
        Me.strCustomerRef = strCustomerRef
        Me.strCustomerName = strCustomerName
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GPAnalysisByCustomeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GPAnalysisByCustome1
    
    ''' <summary>
    ''' The wrapper element is GPAnalysisByCustomeResponse. The wire name comes from WrapperName, so
    ''' the 1 in this class name never appears in the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public GPAnalysisByCustomeResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the returned DataSet reference it is given, without copying it.
    ''' </summary>
    Public Sub New(ByVal GPAnalysisByCustomeResult As System.Data.DataSet)
        MyBase.New
        Me.GPAnalysisByCustomeResult = GPAnalysisByCustomeResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ShiftEndSelect_Au", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ShiftEndSelect_AuRequest
    
    ''' <summary>
    ''' Header object placed outside the body, in the same namespace as in the two connection search
    ''' requests.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As ws.cCalritroAuthentication

    ''' <summary>
    ''' ShiftID, SiteID and WorkstationID are Integer body elements at Order 0 to 2; each is 0 when
    ''' the parameterless constructor is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ShiftID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public WorkstationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The header object comes first, then the three ids and the dealer code in body Order sequence
    ''' 0 to 3.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ShiftID = ShiftID
        Me.SiteID = SiteID
        Me.WorkstationID = WorkstationID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ShiftEndSelect_AuResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ShiftEndSelect_AuResponse
    
    ''' <summary>
    ''' One DataSet result inside the ShiftEndSelect_AuResponse wrapper; the underscore in the name
    ''' is part of the element name on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ShiftEndSelect_AuResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as given, so the object filled from the reply is the one the
    ''' caller reads.
    ''' </summary>
    Public Sub New(ByVal ShiftEndSelect_AuResult As System.Data.DataSet)
        MyBase.New
        Me.ShiftEndSelect_AuResult = ShiftEndSelect_AuResult
    End Sub
End Class
