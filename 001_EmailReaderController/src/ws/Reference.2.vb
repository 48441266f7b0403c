' Defines the message contracts for a set of remote service operations: each operation has a
' request class with the caller's inputs and a response class with the reply. A caller fills a
' request through its full constructor and the proxy writes each body field, in its Order, inside
' a wrapper element named by WrapperName. The reply is read back into a response object that is
' created through its parameterless constructor and then filled field by field. Every class shares
' one wrapper namespace, and every request ends with a dealer code string. Byte-array members
' travel as base64 text, and DataSet or DataTable members carry structured rows.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' IsWrapped is true, so the seven fields below are nested inside one element named by
    ''' WrapperName and are not sent as loose body parts. The service matches that element by name
    ''' and namespace, so changing either stops the request from reaching the same operation.
    ''' EditorBrowsable Advanced can hide the class from IntelliSense when advanced members are
    ''' filtered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListDealerReturnItemWithTrackableRangeByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ListDealerReturnItemWithTrackableRangeByteRequest
        
        ''' <summary>
        ''' Order numbers run from 0 to 6 with no gaps and set the sequence of elements inside the
        ''' wrapper. The receiving side reads elements in that sequence, so renumbering, inserting
        ''' or removing a field changes the message layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerID As Integer
        
        ''' <summary>
        ''' The serial bounds are plain strings and nothing here checks them. An empty or reversed
        ''' range reaches the service unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public StartSerial As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public EndSerial As String
        
        ''' <summary>
        ''' RangeQty is a value type, so an unset field is still sent, as 0, and is not left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public RangeQty As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public TrackableFormatID As Integer
        
        ''' <summary>
        ''' Despite its name this is a single string, not a collection. Any separator inside it must
        ''' be agreed between caller and service, because nothing here splits it or checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public TrackableIDList As String
        
        ''' <summary>
        ''' The dealer code is the last body element here, as it is in every request class in this
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The serializer needs a parameterless constructor so it can create the object before it
        ''' assigns fields one by one from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter names are the same as the field names, so each parameter hides its field
        ''' inside this constructor.
        ''' </summary>
        Public Sub New(ByVal DealerID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String)
            MyBase.New
            ' The Me. qualifier is what makes this assign the field. Without it the statement
            ' would assign the parameter to itself and the field would keep its default value.
            Me.DealerID = DealerID
            Me.StartSerial = StartSerial
            Me.EndSerial = EndSerial
            Me.RangeQty = RangeQty
            Me.TrackableFormatID = TrackableFormatID
            Me.TrackableIDList = TrackableIDList
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for the range listing. Its WrapperName is the request wrapper name with
    ''' Response added, and the reply is matched to it by that name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListDealerReturnItemWithTrackableRangeByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ListDealerReturnItemWithTrackableRangeByteResponse
        
        ''' <summary>
        ''' When the XmlSerializer formats this message, DataType base64Binary makes the byte array
        ''' travel as base64 text, and it is decoded back to bytes when read. The layout of those
        ''' bytes is not defined in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ListDealerReturnItemWithTrackableRangeByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so this stores the caller's array itself. Later changes the
        ''' caller makes to that array are visible through this field.
        ''' </summary>
        Public Sub New(ByVal ListDealerReturnItemWithTrackableRangeByteResult() As Byte)
            MyBase.New
            Me.ListDealerReturnItemWithTrackableRangeByteResult = ListDealerReturnItemWithTrackableRangeByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for saving a dealer return. It carries the whole payload as one byte array
    ''' plus the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnByteWithTransaction", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveDealerReturnByteWithTransactionRequest
        
        ''' <summary>
        ''' The payload goes out as base64 text inside the wrapper. An empty array and a Nothing
        ''' array are different values that the service may treat differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public byt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array reference and the dealer code as given. The array contents are not
        ''' copied or checked.
        ''' </summary>
        Public Sub New(ByVal byt() As Byte, ByVal strDealerCode As String)
            MyBase.New
            Me.byt = byt
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the dealer-return save. The only result it gives the caller is a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnByteWithTransactionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveDealerReturnByteWithTransactionResponse
        
        ''' <summary>
        ''' Read the result from this field after the call. The reply bytes are decoded from base64
        ''' under the same XmlSerializer rule as the request payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaveDealerReturnByteWithTransactionResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveDealerReturnByteWithTransactionResult() As Byte)
            MyBase.New
            Me.SaveDealerReturnByteWithTransactionResult = SaveDealerReturnByteWithTransactionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike most classes here, this request has no EditorBrowsable attribute, so IntelliSense
    ''' always lists it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchSaveByteRequest
        
        ''' <summary>
        ''' The two attributes are written in the opposite order from the other byte fields.
        ''' Attribute order in VB has no effect, so this field still serializes the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([DataType]:="base64Binary")>  _
        Public dsChangesByt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DespatchID As Integer
        
        ''' <summary>
        ''' IsSucssesfull, DespatchID and sError appear in both this request and its response, so
        ''' values go out with the call and replacement values come back in the reply. Callers must
        ''' read the response copies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public IsSucssesfull As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public TypeOfDespatch As Integer
        
        ''' <summary>
        ''' This is the second byte payload in the request. It is base64-encoded in the same way as
        ''' dsChangesByt and is kept apart from it by its Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsConnectByt() As Byte
        
        ''' <summary>
        ''' The error text is sent outward as well. It can be Nothing on the way in, and the
        ''' service's answer comes back in the response field of the same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' Order 8 makes this the ninth and last element, after the site and employee integers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes all nine body fields in wire order. The two byte arrays are stored by reference.
        ''' </summary>
        Public Sub New(ByVal dsChangesByt() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnectByt() As Byte, ByVal sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChangesByt = dsChangesByt
            Me.DespatchID = DespatchID
            Me.IsSucssesfull = IsSucssesfull
            Me.TypeOfDespatch = TypeOfDespatch
            Me.dsConnectByt = dsConnectByt
            Me.sError = sError
            Me.SiteID = SiteID
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a DataSet result plus the three fields echoed back from the request. This class also
    ''' has no EditorBrowsable attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchSaveByteResponse
        
        ''' <summary>
        ''' Order 0 puts the DataSet first in the reply. The three echoed fields follow it in the
        ''' order shown.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleDespatchSaveByteResult As System.Data.DataSet
        
        ''' <summary>
        ''' DespatchID comes back from the service here. It can differ from the value sent in the
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DespatchID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public IsSucssesfull As Boolean
        
        ''' <summary>
        ''' The service's error text is returned here. It is separate from the request field of the
        ''' same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sError As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleDespatchSaveByteResult As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal sError As String)
            MyBase.New
            Me.SaleDespatchSaveByteResult = SaleDespatchSaveByteResult
            Me.DespatchID = DespatchID
            Me.IsSucssesfull = IsSucssesfull
            Me.sError = sError
        End Sub
    End Class
    
    ''' <summary>
    ''' This request pairs a header member with eleven ordered body fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class StaffCommissionDetailListRequest
        
        ''' <summary>
        ''' This member travels as a message header, not in the body. It therefore has no Order and
        ''' sits outside the wrapper element. Its contents are set by the cCalritroAuthentication
        ''' type.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The six integer IDs are value types, so any that are not set are still sent, as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public StaffCommissionDetailID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SaleOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public InvoiceID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public InvoiceDetailID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ConnectionComponentID As Integer
        
        ''' <summary>
        ''' The four date bounds are value types. An unset one is sent as Date.MinValue, not
        ''' omitted, so callers should set each bound they mean to use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public SaleDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SaleDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public InvoiceDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public InvoiceDateTo As Date
        
        ''' <summary>
        ''' Order 10 makes the dealer code the last of the eleven body elements. The header member
        ''' has no place in this sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header object is the first parameter, but it goes into the message header and not
        ''' into the ordered body.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal StaffCommissionDetailID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal InvoiceDetailID As Integer, ByVal ConnectionComponentID As Integer, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal InvoiceDateFrom As Date, ByVal InvoiceDateTo As Date, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.StaffCommissionDetailID = StaffCommissionDetailID
            Me.SaleOrderID = SaleOrderID
            Me.InvoiceID = InvoiceID
            Me.ConnectionID = ConnectionID
            Me.InvoiceDetailID = InvoiceDetailID
            Me.ConnectionComponentID = ConnectionComponentID
            Me.SaleDateFrom = SaleDateFrom
            Me.SaleDateTo = SaleDateTo
            Me.InvoiceDateFrom = InvoiceDateFrom
            Me.InvoiceDateTo = InvoiceDateTo
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response holding the commission detail rows as one DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class StaffCommissionDetailListResponse
        
        ''' <summary>
        ''' Read the result from this single DataSet. Order 0 is its only element inside the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public StaffCommissionDetailListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StaffCommissionDetailListResult As System.Data.DataSet)
            MyBase.New
            Me.StaffCommissionDetailListResult = StaffCommissionDetailListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Save request that sends a whole DataSet and attaches the same authentication header member
    ''' as the list request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class StaffCommissionDetailSaveRequest
        
        ''' <summary>
        ''' Like the list request, this member travels in the message header, outside the wrapper
        ''' element, and takes no Order.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The DataSet is written out together with its schema. A DataSet left as Nothing is still
        ''' passed through this field without any check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsSource As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the header, then the two body fields. The DataSet is stored by reference, not
        ''' cloned.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.dsSource = dsSource
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response returning a DataSet after the save. The save call gives no other result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class StaffCommissionDetailSaveResponse
        
        ''' <summary>
        ''' Read the saved data back from this single ordered element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public StaffCommissionDetailSaveResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StaffCommissionDetailSaveResult As System.Data.DataSet)
            MyBase.New
            Me.StaffCommissionDetailSaveResult = StaffCommissionDetailSaveResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the commission calculation. It has no EditorBrowsable attribute, so IntelliSense
    ''' always lists it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalculateSaleOrderStaffCommission", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CalculateSaleOrderStaffCommissionRequest
        
        ''' <summary>
        ''' A DataTable cannot be serialized without a TableName, so both tables need a name set
        ''' before the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dtSaleOrderDetail As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dtConnectionComponent As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SaleDate As Date
        
        ''' <summary>
        ''' The flag is sent as a plain Boolean and defaults to False if it is not set. Its effect
        ''' is decided on the service side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bUpdateDataTable As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both table references, the sale date, the flag and the dealer code in wire order.
        ''' </summary>
        Public Sub New(ByVal dtSaleOrderDetail As System.Data.DataTable, ByVal dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.dtSaleOrderDetail = dtSaleOrderDetail
            Me.dtConnectionComponent = dtConnectionComponent
            Me.SaleDate = SaleDate
            Me.bUpdateDataTable = bUpdateDataTable
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a Decimal result together with the two tables, which have the same names as the
    ''' request fields. Callers must take the tables from this reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalculateSaleOrderStaffCommissionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CalculateSaleOrderStaffCommissionResponse
        
        ''' <summary>
        ''' The calculated figure comes first in the reply, at Order 0, ahead of the two returned
        ''' tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CalculateSaleOrderStaffCommissionResult As Decimal
        
        ''' <summary>
        ''' This table is the reply's own copy. The DataTable passed in the request is not updated
        ''' by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dtSaleOrderDetail As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dtConnectionComponent As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the Decimal and both table references in the order the reply lists them.
        ''' </summary>
        Public Sub New(ByVal CalculateSaleOrderStaffCommissionResult As Decimal, ByVal dtSaleOrderDetail As System.Data.DataTable, ByVal dtConnectionComponent As System.Data.DataTable)
            MyBase.New
            Me.CalculateSaleOrderStaffCommissionResult = CalculateSaleOrderStaffCommissionResult
            Me.dtSaleOrderDetail = dtSaleOrderDetail
            Me.dtConnectionComponent = dtConnectionComponent
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose body names start with a lower-case letter. XML names are case-sensitive, so
    ''' these must match the service exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveCustmorAddress", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ImportAndSaveCustmorAddressRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public customerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public customerTypeID As Integer
        
        ''' <summary>
        ''' The address data travels as base64 text. Its internal layout is not defined in this
        ''' file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public data() As Byte
        
        ''' <summary>
        ''' This request names the dealer field dealerCode, not strDealerCode. Renaming it to match
        ''' the other requests would change the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the two integer IDs, the data array reference and the dealer code.
        ''' </summary>
        Public Sub New(ByVal customerID As Integer, ByVal customerTypeID As Integer, ByVal data() As Byte, ByVal dealerCode As String)
            MyBase.New
            Me.customerID = customerID
            Me.customerTypeID = customerTypeID
            Me.data = data
            Me.dealerCode = dealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response whose only value is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveCustmorAddressResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ImportAndSaveCustmorAddressResponse
        
        ''' <summary>
        ''' Integer result at Order 0. It is 0 if the reply leaves the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ImportAndSaveCustmorAddressResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportAndSaveCustmorAddressResult As Integer)
            MyBase.New
            Me.ImportAndSaveCustmorAddressResult = ImportAndSaveCustmorAddressResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The WrapperName contains spaces, unlike the other operations. It must stay identical
    ''' character for character, or the request will not match the service operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Department List", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductDepartmentList
        
        ''' <summary>
        ''' Both IDs are value types and are sent as 0 when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DepartmentID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the two IDs and the dealer code in wire order.
        ''' </summary>
        Public Sub New(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.DepartmentID = DepartmentID
            Me.ProductTypeID = ProductTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for the department list. Its WrapperName is the spaced request name with
    ''' Response added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Department ListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductDepartmentList1
        
        ''' <summary>
        ''' The XmlElement attribute gives the result element a name with spaces, which overrides
        ''' the field name when the XmlSerializer reads the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Product Department ListResult")>  _
        Public ProductDepartmentListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the received DataSet reference.
        ''' </summary>
        Public Sub New(ByVal ProductDepartmentListResult As System.Data.DataSet)
            MyBase.New
            Me.ProductDepartmentListResult = ProductDepartmentListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for categories by product type. Its WrapperName also contains spaces, so it must
    ''' match the service exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Category List By ProductType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductCategoryListByProductType
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductTypeID As Integer
        
        ''' <summary>
        ''' NetworkID is a third integer filter. It is sent as 0 when not set, the same as the two
        ''' IDs before it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three integer filters and the dealer code.
        ''' </summary>
        Public Sub New(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.ProductCategoryID = ProductCategoryID
            Me.ProductTypeID = ProductTypeID
            Me.NetworkID = NetworkID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper matched by the spaced name with Response added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Category List By ProductTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductCategoryListByProductType1
        
        ''' <summary>
        ''' The spaced element name applies only to how the XmlSerializer names this field. The
        ''' field name used in code stays the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Product Category List By ProductTypeResult")>  _
        Public ProductCategoryListByProductTypeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference from the reply.
        ''' </summary>
        Public Sub New(ByVal ProductCategoryListByProductTypeResult As System.Data.DataSet)
            MyBase.New
            Me.ProductCategoryListByProductTypeResult = ProductCategoryListByProductTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has a single body field, so the dealer code is its whole input.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailSaleConnectionWizardLookupByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailSaleConnectionWizardLookupByteListRequest
        
        ''' <summary>
        ''' Only element, at Order 0. It is sent as given, even if it is Nothing or empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the single dealer field.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response returning the lookup data as a single byte array, not a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailSaleConnectionWizardLookupByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailSaleConnectionWizardLookupByteListResponse
        
        ''' <summary>
        ''' The array is decoded from base64 when the reply is read. Its layout is not defined in
        ''' this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RetailSaleConnectionWizardLookupByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reply array by reference.
        ''' </summary>
        Public Sub New(ByVal RetailSaleConnectionWizardLookupByteListResult() As Byte)
            MyBase.New
            Me.RetailSaleConnectionWizardLookupByteListResult = RetailSaleConnectionWizardLookupByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request listing trackable items with four integer filters and the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TrackableItemByteListRequest
        
        ''' <summary>
        ''' SiteID, LocationID, ProductID and ItemStatusID are all value types, so an unset filter
        ''' still goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public LocationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ProductID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ItemStatusID As Integer
        
        ''' <summary>
        ''' The dealer code is the fifth and last body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the four filters and the dealer code in wire order.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.SiteID = SiteID
            Me.LocationID = LocationID
            Me.ProductID = ProductID
            Me.ItemStatusID = ItemStatusID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response returning the item list as one byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TrackableItemByteListResponse
        
        ''' <summary>
        ''' Base64 text in the reply becomes raw bytes here. The caller decides how to read them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public TrackableItemByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the decoded array reference unchanged.
        ''' </summary>
        Public Sub New(ByVal TrackableItemByteListResult() As Byte)
            MyBase.New
            Me.TrackableItemByteListResult = TrackableItemByteListResult
        End Sub
    End Class
    
End Namespace
