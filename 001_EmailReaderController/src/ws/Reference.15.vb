' Defines the request and response message shapes for a SOAP service's item, goods-received
' import, despatch search and pending-work operations, one pair of classes per operation. On a
' call, WCF writes a request object's public fields into a wrapped SOAP body, and it reads the
' reply into the matching response object. The classes share no state and never call each other;
' each one only holds values. Every class has a parameterless constructor and a constructor that
' sets every field. Results come back either as a DataSet or as a base64-encoded byte array.
' Option Strict On rejects implicit narrowing conversions and late binding, so the assignments
' below need exact types.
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
    ''' Request body for the item-list-for-edit operation. IsWrapped means the six body members are
    ''' written inside one element whose name and namespace come from WrapperName and
    ''' WrapperNamespace, not from the class name. The service matches elements by name, namespace
    ''' and position, so renaming a wrapper, a namespace or a member breaks the call even though the
    ''' project still compiles. EditorBrowsable Advanced can hide the type from IntelliSense lists
    ''' in editors set to hide advanced members, and DebuggerStepThrough makes the debugger step
    ''' over its constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForEdit", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class TrackableItemListForEdit
        
        ''' <summary>
        ''' Order fixes the element's position inside the wrapper: iSiteID at 0 is written first and
        ''' strDealerCode at 5 is written last, whatever order the fields are declared in. Two
        ''' members given the same Order would make the wire sequence depend on the serializer
        ''' rather than on this contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        ''' <summary>
        ''' Written second. An Integer field that is never set keeps the default 0 and is sent as 0,
        ''' so the service cannot tell "not set" from zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iLocationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iProductID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iItemStatusID As Integer
        
        ''' <summary>
        ''' Written fifth, at Order 4. The name has no "i" prefix, but it still maps by that exact
        ''' name to the service's element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public TrackableItemID As Integer
        
        ''' <summary>
        ''' Written last. A Nothing string is passed to the serializer unchanged, because neither
        ''' constructor checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its default value (0 for the Integers, Nothing for the string).
        ''' WCF needs a public parameterless constructor to build the object before filling its
        ''' fields from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the six arguments into the fields with the same names. The parameters shadow the
        ''' fields, so the Me. qualifier is what makes each line assign the field rather than the
        ''' argument to itself.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iLocationID = iLocationID
            Me.iProductID = iProductID
            Me.iItemStatusID = iItemStatusID
            Me.TrackableItemID = TrackableItemID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the item-list-for-edit call. The class name ends in "1", but the wire name is
    ''' the WrapperName ending in "Response", so the deserializer finds this class by that element,
    ''' not by the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForEditResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TrackableItemListForEdit1
        
        ''' <summary>
        ''' The whole result is one DataSet, read from XML as the DataSet's own schema and rows. If
        ''' the reply carries no such element, the field keeps Nothing, so callers must check for
        ''' Nothing before reading tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public TrackableItemListForEditResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response holding an already-made DataSet. It stores the reference as given and
        ''' does not copy the DataSet.
        ''' </summary>
        Public Sub New(ByVal TrackableItemListForEditResult As System.Data.DataSet)
            MyBase.New
            Me.TrackableItemListForEditResult = TrackableItemListForEditResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the tracking-number check on a goods-received file import that does not save.
    ''' The payload is raw bytes plus the dealer code. The same operation with saving uses the
    ''' larger request type declared next.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImport01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TrackableNumberValidationForGRNFileImport01
        
        ''' <summary>
        ''' The XmlElement DataType marks this array as XML schema base64Binary, so the bytes are
        ''' written as base64 text. Example: the three bytes 1, 2, 3 become the four characters
        ''' "AQID". Every 3 bytes take 4 characters, so a 300-byte array grows to 400 characters in
        ''' the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Byds() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference directly. Changing the array after construction but
        ''' before the call is sent changes what is sent.
        ''' </summary>
        Public Sub New(ByVal Byds() As Byte, ByVal strDealerCode As String)
            MyBase.New
            Me.Byds = Byds
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the non-saving validation call. The class name ends in "11" because the
    ''' operation name already ends in "01" and a "1" was added to tell it apart from the request
    ''' class. The wire name is still the WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImport01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TrackableNumberValidationForGRNFileImport011
        
        ''' <summary>
        ''' Returned as base64 text and read back into a byte array. What the bytes contain is
        ''' decided by the service; this contract only moves them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public TrackableNumberValidationForGRNFileImport01Result() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TrackableNumberValidationForGRNFileImport01Result() As Byte)
            MyBase.New
            Me.TrackableNumberValidationForGRNFileImport01Result = TrackableNumberValidationForGRNFileImport01Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for validation with saving. This pair of classes has no EditorBrowsable attribute,
    ''' so unlike the other pairs in this namespace it always shows in IntelliSense. It carries
    ''' twelve body members, Order 0 to 11.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImportWithSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TrackableNumberValidationForGRNFileImportWithSaveRequest
        
        ''' <summary>
        ''' Base64-encoded like the other Byds field, and at the same Order 0, so the file bytes
        ''' lead the body in both validation requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Byds() As Byte
        
        ''' <summary>
        ''' Orders 1 to 3 carry the employee, signed-in site and workstation IDs. These names, with
        ''' their spelling as shown, must match the service's element names exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public LogedInSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public workSatationID As Integer
        
        ''' <summary>
        ''' Declared as Integer, so a fractional rate cannot be sent here. Under Option Strict,
        ''' assigning a Double or Decimal needs an explicit conversion, which rounds the value
        ''' first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public TaxRate As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public TaxGroupID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public TaxCode As String
        
        ''' <summary>
        ''' Boolean flags at Orders 7 and 8. An unset flag is sent as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SecondGenTrackableAllow As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public OverReceive As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public PurchesOrderID As Integer
        
        ''' <summary>
        ''' This name appears in both this request and the response. The caller must read the
        ''' returned text from the response object, because setting it here only fills the outgoing
        ''' message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strErrorString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all twelve fields in Order sequence. Adding a member means adding it to the
        ''' field list with a new Order, here and in the service, or the field is sent with its
        ''' default value.
        ''' </summary>
        Public Sub New(ByVal Byds() As Byte, ByVal EmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal workSatationID As Integer, ByVal TaxRate As Integer, ByVal TaxGroupID As Integer, ByVal TaxCode As String, ByVal SecondGenTrackableAllow As Boolean, ByVal OverReceive As Boolean, ByVal PurchesOrderID As Integer, ByVal strErrorString As String, ByVal strDealerCode As String)
            MyBase.New
            Me.Byds = Byds
            Me.EmployeeID = EmployeeID
            Me.LogedInSiteID = LogedInSiteID
            Me.workSatationID = workSatationID
            Me.TaxRate = TaxRate
            Me.TaxGroupID = TaxGroupID
            Me.TaxCode = TaxCode
            Me.SecondGenTrackableAllow = SecondGenTrackableAllow
            Me.OverReceive = OverReceive
            Me.PurchesOrderID = PurchesOrderID
            Me.strErrorString = strErrorString
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for validation with saving. It returns two values: the byte result at Order 0 and
    ''' strErrorString at Order 1. Like its request, it has no EditorBrowsable attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImportWithSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TrackableNumberValidationForGRNFileImportWithSaveResponse
        
        ''' <summary>
        ''' Base64 byte result. If the element is missing, the field stays Nothing rather than
        ''' becoming an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public TrackableNumberValidationForGRNFileImportWithSaveResult() As Byte
        
        ''' <summary>
        ''' Returned text that matches the request's strErrorString by name. A caller that checks
        ''' only the byte result and skips this field will miss whatever the service puts here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strErrorString As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TrackableNumberValidationForGRNFileImportWithSaveResult() As Byte, ByVal strErrorString As String)
            MyBase.New
            Me.TrackableNumberValidationForGRNFileImportWithSaveResult = TrackableNumberValidationForGRNFileImportWithSaveResult
            Me.strErrorString = strErrorString
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the supplier despatch lookup. It is the only request in this namespace with a
    ''' SOAP header member, so it is the only one here that sends cCalritroAuthentication.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierDespatchLookupList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SupplierDespatchLookupListRequest
        
        ''' <summary>
        ''' MessageHeader puts this object in the SOAP header, outside the wrapper element, so it
        ''' has no Order. If it is left as Nothing, no such header value is supplied with the call.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The sole body member, Order 0. The header field above does not count toward body
        ''' ordering.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header object first and the dealer code second, matching field declaration
        ''' order rather than wire layout.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierDespatchLookupListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SupplierDespatchLookupListResponse
        
        ''' <summary>
        ''' Lookup result as base64 bytes. The header sent with the request has no counterpart in
        ''' the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SupplierDespatchLookupListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SupplierDespatchLookupListResult() As Byte)
            MyBase.New
            Me.SupplierDespatchLookupListResult = SupplierDespatchLookupListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the despatch search. The class is named after the operation, while its response
    ''' type adds a "1". It carries fourteen body members, Orders 0 to 13, mixing text filters,
    ''' numeric IDs and a date range.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByDespatchID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DespatchSearchByDespatchID
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DespatchReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public StockTransfer_Sale_Reference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DespatchStatusID As Integer
        
        ''' <summary>
        ''' Date is a value type, so an unset DateFrom or DateTo is Date.MinValue (midnight, 1
        ''' January of year 1), and that value is still sent. How the service treats it is up to the
        ''' service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DateFrom As Date
        
        ''' <summary>
        ''' Written right after DateFrom, at Order 4. Nothing here checks that DateTo is not earlier
        ''' than DateFrom.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public SendingSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ReceivingSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public CourierTrackingNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public ChannelID As Integer
        
        ''' <summary>
        ''' DespatchTypeFilter (Order 9) and TypeOfDespatch (Order 10) are separate Integers.
        ''' Swapping their positions in the constructor call compiles, because both are Integer, but
        ''' it sends each value in the other's element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public DespatchTypeFilter As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public TypeOfDespatch As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public PostalDeliveryRef As String
        
        ''' <summary>
        ''' The despatch ID comes near the end, at Order 12, even though the operation is named
        ''' after it. Its position follows Order, not importance.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public DespatchID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fourteen positional arguments, several of the same type. Strings and Integers in
        ''' neighbouring positions can be swapped without a compiler error, so naming the arguments
        ''' at call sites keeps them apart.
        ''' </summary>
        Public Sub New(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.DespatchReference = DespatchReference
            Me.StockTransfer_Sale_Reference = StockTransfer_Sale_Reference
            Me.DespatchStatusID = DespatchStatusID
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.SendingSiteID = SendingSiteID
            Me.ReceivingSiteID = ReceivingSiteID
            Me.CourierTrackingNumber = CourierTrackingNumber
            Me.ChannelID = ChannelID
            Me.DespatchTypeFilter = DespatchTypeFilter
            Me.TypeOfDespatch = TypeOfDespatch
            Me.PostalDeliveryRef = PostalDeliveryRef
            Me.DespatchID = DespatchID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the despatch search, carrying a DataSet. Like the item-list response, it is
    ''' matched by the WrapperName ending in "Response".
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByDespatchIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DespatchSearchByDespatchID1
        
        ''' <summary>
        ''' A Nothing value here means the reply held no result element. An empty DataSet means an
        ''' element arrived with no rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DespatchSearchByDespatchIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DespatchSearchByDespatchIDResult As System.Data.DataSet)
            MyBase.New
            Me.DespatchSearchByDespatchIDResult = DespatchSearchByDespatchIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the despatch search by warehouse status. The first four fields repeat, in the
    ''' same Order, the opening members of the three pending-work requests that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByWarehouseStatusByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DespatchSearchByWarehouseStatusByteRequest
        
        ''' <summary>
        ''' Order 0. The meaning of each status number belongs to the service, and this contract
        ''' passes the value through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public TypeOfDespatch As Integer
        
        ''' <summary>
        ''' The signed-in employee ID goes in the body at Order 3. This request has no header
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the five fields in Order sequence. Default values apply only when the
        ''' parameterless constructor is used.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.TypeOfDespatch = TypeOfDespatch
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByWarehouseStatusByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DespatchSearchByWarehouseStatusByteResponse
        
        ''' <summary>
        ''' Byte result, base64 on the wire. The name ends in "Byte" to match the operation, and the
        ''' wrapper adds "Response".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DespatchSearchByWarehouseStatusByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DespatchSearchByWarehouseStatusByteResult() As Byte)
            MyBase.New
            Me.DespatchSearchByWarehouseStatusByteResult = DespatchSearchByWarehouseStatusByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for pending despatch collection work. It has the same eight members as the
    ''' customer-receive and document-print requests, in the same Order, plus iDealerCategoryID at
    ''' Order 8, which those two do not have.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespatchCollectionForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PendingDespatchCollectionForManagerByteRequest
        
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
        
        ''' <summary>
        ''' The "s" prefix is part of the element name. The service expects sDespatchReference
        ''' exactly, and a blank string and Nothing may serialize differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sDespatchReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iDeliveryMethodID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iChannelID As Integer
        
        ''' <summary>
        ''' Present only in this request among the three pending-work types. Code that fills all
        ''' three from one shared routine must set this field separately.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public iDealerCategoryID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nine arguments. The ninth is iDealerCategoryID, so a call copied from the eight-argument
        ''' constructors of the other pending requests does not compile until it is added.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer)
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.TypeOfDespatch = TypeOfDespatch
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.sDespatchReference = sDespatchReference
            Me.iDeliveryMethodID = iDeliveryMethodID
            Me.iChannelID = iChannelID
            Me.iDealerCategoryID = iDealerCategoryID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespatchCollectionForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PendingDespatchCollectionForManagerByteResponse
        
        ''' <summary>
        ''' Base64 result for the pending collection query.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingDespatchCollectionForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PendingDespatchCollectionForManagerByteResult() As Byte)
            MyBase.New
            Me.PendingDespatchCollectionForManagerByteResult = PendingDespatchCollectionForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for pending customer receive work. Its eight members match the document-print
    ''' request field for field and Order for Order; only the wrapper name differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingCustomerReceiveForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PendingCustomerReceiveForManagerByteRequest
        
        ''' <summary>
        ''' Order 0, written first as in every warehouse-status request here.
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
        ''' Last member, Order 7. There is no dealer-category filter in this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iChannelID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the eight fields in Order sequence. The parameter list matches the
        ''' document-print constructor exactly, so the two requests are told apart only by type.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingCustomerReceiveForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PendingCustomerReceiveForManagerByteResponse
        
        ''' <summary>
        ''' Base64 result for the pending receive query. It stays Nothing if the reply has no
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingCustomerReceiveForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PendingCustomerReceiveForManagerByteResult() As Byte)
            MyBase.New
            Me.PendingCustomerReceiveForManagerByteResult = PendingCustomerReceiveForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for pending document printing. It has the same eight members as the customer-receive
    ''' request, and it is sent under its own WrapperName so that the service runs this operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDocumentPrintForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PendingDocumentPrintForManagerByteRequest
        
        ''' <summary>
        ''' Order 0, shared with the other warehouse-status requests so that callers can fill them
        ''' alike.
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
        ''' Last member, Order 7. Any member added later needs Order 8 or higher to keep the
        ''' existing positions.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iChannelID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies all eight arguments into the matching fields. No argument is checked, and Nothing
        ''' strings are kept as given.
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
    ''' Response for the document-print query. It holds only the base64 byte result and carries no
    ''' error text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDocumentPrintForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PendingDocumentPrintForManagerByteResponse
        
        ''' <summary>
        ''' Read back from base64 text into bytes. The caller must handle Nothing when the element
        ''' is absent.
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
    
End Namespace
