' Declares the request and reply message types for a SOAP service, one pair per operation. Each
' request class holds the values sent to one operation, and the matching reply class holds what
' comes back. WCF reads the MessageContract and MessageBodyMember attributes to build or parse one
' wrapper element per message, writing the body members in ascending Order. The classes keep no
' shared state and call nothing: a caller fills a request object, it is serialized into its
' wrapper, and the reply object is filled from the response wrapper. Seven replies return a byte
' array and two return a DataSet. Option Strict On rejects implicit narrowing conversions and late
' binding throughout.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Request for the GRNSearchByte operation. Because IsWrapped is true, its fifteen body members are
''' written as child elements of one element named by WrapperName, in WrapperNamespace.
''' DebuggerStepThrough makes the debugger step over its constructors. EditorBrowsable Advanced
''' hides the type from IntelliSense unless advanced members are shown.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GRNSearchByteRequest
    
    ''' <summary>
    ''' Order values fix each element's position inside the wrapper, counting up from 0. A new or
    ''' moved member must take the position the service expects, not just the next free number, or
    ''' its element will not line up with what the service reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public GrnRef As String
    
    ''' <summary>
    ''' Date is a value type, so DateFrom and DateTo are always written. If a caller never sets
    ''' them, they go out as Date.MinValue rather than as missing elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date
    
    ''' <summary>
    ''' StatusID, SiteID and SupplierID are Integers that stay 0 when unset. What 0 means to the
    ''' search is decided by the service, not by this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public StatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public SupplierID As Integer
    
    ''' <summary>
    ''' String members stay Nothing when unset. The constructor stores whatever reference it is
    ''' given, including Nothing or an empty string, without checking it.
    ''' </summary>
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
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public TrackableFormatID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public TrackableNumber As String
    
    ''' <summary>
    ''' strDealerCode appears in every request class in this file. It is the last body member in all
    ''' of them except PendingDespatchCollectionForManagerByteRequest, where it sits at Order 4.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' The empty constructor leaves every member at its default, so members can be set one by one.
    ''' It also lets the framework create an instance before filling it from a message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments arrive in the same sequence as the Order values, 0 to 14. Each parameter has its
    ''' field's name, and VB ignores case, so the parameter hides the field. The Me. prefix is what
    ''' sends each value to the field instead of assigning the parameter to itself.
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
''' Reply of GRNSearchByte. Its wrapper element is the operation name plus Response, in the same
''' namespace as the request, and its single body member holds the result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GRNSearchByteResponse
    
    ''' <summary>
    ''' DataType base64Binary makes the byte array travel as base64 text inside the element. This
    ''' class does no decoding, and the structure of the bytes is set by the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public GRNSearchByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arrays are reference types, so this stores the caller's array itself, not a copy. Later
    ''' changes to that array show through this member.
    ''' </summary>
    Public Sub New(ByVal GRNSearchByteResult() As Byte)
        MyBase.New
        Me.GRNSearchByteResult = GRNSearchByteResult
    End Sub
End Class

''' <summary>
''' Request for PendingSupplierInvoiceSearch, with seven body members at Order 0 to 6. Unlike
''' GRNSearchByteRequest it has no date range, and it sends DeliveryRef where that class sends
''' DespatchRef.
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
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DeliveryRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order 0 to 6. As in the other constructors, Me. separates each field from
    ''' the parameter of the same name.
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
''' Reply of PendingSupplierInvoiceSearch, shaped like GRNSearchByteResponse: one base64 byte array
''' at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingSupplierInvoiceSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PendingSupplierInvoiceSearchResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingSupplierInvoiceSearchResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given array reference as the result, without copying or checking it, so Nothing is
    ''' stored as Nothing.
    ''' </summary>
    Public Sub New(ByVal PendingSupplierInvoiceSearchResult() As Byte)
        MyBase.New
        Me.PendingSupplierInvoiceSearchResult = PendingSupplierInvoiceSearchResult
    End Sub
End Class

''' <summary>
''' Request for TrackableItemListForEdit. The class name has no Request suffix, but WCF takes the
''' element name from WrapperName, so the class name can differ from the wire name without changing
''' the message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForEdit", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListForEdit
    
    ''' <summary>
    ''' iSiteID, iLocationID, iProductID, iItemStatusID and TrackableItemID are all Integers, sent
    ''' as 0 if the caller leaves them unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iLocationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iItemStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public TrackableItemID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order 0 to 5, with strDealerCode last. Each assignment needs Me. because
    ''' the parameters share the field names.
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
''' Reply of TrackableItemListForEdit. The trailing 1 keeps the type name apart from the request
''' class, while WrapperName still gives the element the Response name used in the reply XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForEditResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListForEdit1
    
    ''' <summary>
    ''' The result is a DataSet rather than a byte array, so the reply element carries the tables
    ''' themselves and the caller receives a DataSet object with no separate decoding step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemListForEditResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TrackableItemListForEditResult As System.Data.DataSet)
        MyBase.New
        Me.TrackableItemListForEditResult = TrackableItemListForEditResult
    End Sub
End Class

''' <summary>
''' Request for TrackableNumberValidationForGRNFileImport01, carrying a byte array and the dealer
''' code. This class reuses the operation name, so its reply type adds a trailing 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImport01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableNumberValidationForGRNFileImport01
    
    ''' <summary>
    ''' Byds is sent as base64 text. The caller must fill it in whatever layout the service expects;
    ''' this class neither builds nor checks its contents.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Byds() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Byds() As Byte, ByVal strDealerCode As String)
        MyBase.New
        Me.Byds = Byds
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for the same operation. Its name ends in 011 only so it does not clash with the request
''' class, and the element name still comes from WrapperName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImport01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableNumberValidationForGRNFileImport011
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
''' Request for TrackableNumberValidationForGRNFileImportWithSave, with twelve body members at Order
''' 0 to 11. This class and its reply are the only types here without EditorBrowsable Advanced, so
''' both stay visible in IntelliSense.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImportWithSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableNumberValidationForGRNFileImportWithSaveRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Byds() As Byte
    
    ''' <summary>
    ''' No Name is given in the attribute, so each member's name becomes its element name. Spellings
    ''' such as LogedInSiteID, workSatationID and PurchesOrderID must stay as they are, because
    ''' correcting them would rename the XML elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public LogedInSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public workSatationID As Integer
    
    ''' <summary>
    ''' TaxRate is an Integer, so only whole numbers can be sent. A value such as 17.5 cannot be
    ''' held here, and with Option Strict On a Double cannot be assigned without an explicit
    ''' conversion, which would round it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public TaxRate As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public TaxGroupID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public TaxCode As String
    
    ''' <summary>
    ''' Both Boolean flags default to False, so a caller who never sets them sends False for each.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SecondGenTrackableAllow As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public OverReceive As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public PurchesOrderID As Integer
    
    ''' <summary>
    ''' strErrorString is sent in the request, and a member of the same name comes back at Order 1
    ''' of the reply. The value to read after the call is the one on the response object.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strErrorString As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order 0 to 11 exactly, so the byte array comes first and strDealerCode
    ''' last.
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
''' Reply for the save operation, also without EditorBrowsable Advanced. It carries the result bytes
''' at Order 0 and strErrorString at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableNumberValidationForGRNFileImportWithSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableNumberValidationForGRNFileImportWithSaveResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public TrackableNumberValidationForGRNFileImportWithSaveResult() As Byte
    
    ''' <summary>
    ''' This is the only reply in the file with more than one body member. Code that reads these
    ''' replies generically, taking only the Order 0 member, would miss this string.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strErrorString As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both values as given. The byte array is shared by reference, while the string is
    ''' immutable, so sharing it has no side effect.
    ''' </summary>
    Public Sub New(ByVal TrackableNumberValidationForGRNFileImportWithSaveResult() As Byte, ByVal strErrorString As String)
        MyBase.New
        Me.TrackableNumberValidationForGRNFileImportWithSaveResult = TrackableNumberValidationForGRNFileImportWithSaveResult
        Me.strErrorString = strErrorString
    End Sub
End Class

''' <summary>
''' Request for SupplierDespatchLookupList, the only request here with a header member. The header
''' object goes into the SOAP envelope header, and strDealerCode goes into the wrapped body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierDespatchLookupList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierDespatchLookupListRequest
    
    ''' <summary>
    ''' cCalritroAuthentication goes into the SOAP header, not the body, so Order does not apply
    ''' to it. Its contents are defined by the cCalritroAuthentication type, not by this class.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' With the header outside the body ordering, the dealer code is the only body member and so
    ''' takes Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header object first and the body value second. It stores the header object's
    ''' reference, so changes made to that object before sending appear in the header.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply of SupplierDespatchLookupList, with a single base64 byte array at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierDespatchLookupListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierDespatchLookupListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
''' Request for DespatchSearchByDespatchID, with fourteen body members at Order 0 to 13. The class
''' carries the bare operation name, and its reply is DespatchSearchByDespatchID1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByDespatchID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSearchByDespatchID
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DespatchReference As String
    
    ''' <summary>
    ''' StockTransfer_Sale_Reference keeps its underscores in the element name, since the attribute
    ''' gives no Name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public StockTransfer_Sale_Reference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DespatchStatusID As Integer
    
    ''' <summary>
    ''' Here DateFrom and DateTo sit at Order 3 and 4, after the status. In GRNSearchByteRequest
    ''' they are at 1 and 2. Each class's own Order values govern its message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public SendingSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ReceivingSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public CourierTrackingNumber As String
    
    ''' <summary>
    ''' ChannelID, DespatchTypeFilter and TypeOfDespatch are Integers that default to 0, and they
    ''' are written whether or not the caller sets them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public DespatchTypeFilter As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public TypeOfDespatch As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public PostalDeliveryRef As String
    
    ''' <summary>
    ''' DespatchID comes at Order 12, near the end, even though the operation is named after it. A
    ''' caller who sets only this member still sends every other member at its default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order 0 to 13. Both dates are required by this signature, so this
    ''' constructor cannot leave them out.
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
''' Reply of DespatchSearchByDespatchID, returning a DataSet rather than bytes. The trailing 1 keeps
''' the type name apart from the request class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByDespatchIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSearchByDespatchID1
    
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
''' Request for DespatchSearchByWarehouseStatusByte. Its five members match the first five of
''' PendingDespatchCollectionForManagerByteRequest in name, type and Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByWarehouseStatusByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSearchByWarehouseStatusByteRequest
    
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
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order 0 to 4, with strDealerCode last.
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

''' <summary>
''' Reply of DespatchSearchByWarehouseStatusByte, with a single base64 byte array at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchSearchByWarehouseStatusByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchSearchByWarehouseStatusByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
''' Request for PendingDespatchCollectionForManagerByte. Its first five members repeat the warehouse
''' status request member for member, and four more follow at Order 5 to 8, so strDealerCode sits in
''' the middle of the body rather than at its end.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespatchCollectionForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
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
    ''' The added members start at Order 5. New members must go after 8, or be renumbered to match
    ''' the service, because Order alone fixes where each element is written.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sDespatchReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iDeliveryMethodID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public iDealerCategoryID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments run in Order sequence 0 to 8, so strDealerCode is the fifth argument, not the last
    ''' as in the other constructors.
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

''' <summary>
''' Reply of PendingDespatchCollectionForManagerByte, shaped like the other byte-array replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingDespatchCollectionForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PendingDespatchCollectionForManagerByteResponse
    
    ''' <summary>
    ''' Base64 text on the wire becomes this byte array. Its contents are left for the caller to
    ''' interpret.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
