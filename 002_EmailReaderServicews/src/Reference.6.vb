' Defines the request and response message shapes for a set of WCF service operations: master-data
' synchronisation, self-bill statement reprints and saves, supplier credit-note lists,
' composed-message selection, dealer returns and prepay connection files. Each request class puts
' its public fields, in the stated Order, inside a wrapper element named after the operation. The
' matching response class uses a wrapper whose name ends in Response and carries the result as a
' DataSet, a base64 byte array or a Boolean. A caller fills a request through its full constructor
' or field by field, the WCF client serializes it, and the reply is deserialized into the paired
' response class. No class holds shared state or does more than copy constructor arguments into
' fields, and Option Strict Off permits implicit narrowing conversions and late binding
' throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's members, and EditorBrowsable
''' Advanced hides the class from default IntelliSense lists. IsWrapped True serializes every body
''' field below inside one element named by WrapperName in WrapperNamespace. Changing either string
''' stops the message matching the operation the service expects.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchMasterDataForSynchronze", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchMasterDataForSynchronzeRequest
    
    ''' <summary>
    ''' The attribute gives no Name, so the field name itself becomes the XML element name. Renaming
    ''' a field, even to correct its spelling, changes the wire contract. Order 0 makes this the
    ''' first child of the wrapper, and the Order values 0 to 4 fix the sequence the service reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public seachDeaerCode As String
    
    ''' <summary>
    ''' Date is a value type, so an unset EffetiveDate is still sent, with the value #1/1/0001#
    ''' rather than being left out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public EffetiveDate As Date
    
    ''' <summary>
    ''' A Boolean that is never assigned goes out as False, so the service cannot tell "not set"
    ''' from an explicit False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public Latest As Boolean
    
    ''' <summary>
    ''' The DataSet is sent with whatever tables and rows the caller put in it. This request is the
    ''' only one in the file that sends a DataSet as an input parameter alongside plain values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public dsProducts As System.Data.DataSet
    
    ''' <summary>
    ''' This element is separate from seachDeaerCode at Order 0, and the two are sent independently.
    ''' Every request class in this file carries a strDealerCode body member, though its Order
    ''' position differs from class to class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' The parameterless constructor leaves each field at its default: Nothing for the String and
    ''' DataSet, False for Latest and #1/1/0001# for the date. Any field not assigned afterwards is
    ''' serialized with that default.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name; Me. is needed because the parameters
    ''' shadow the fields. The DataSet is stored by reference, so changes the caller makes to it
    ''' before the call is sent are still serialized.
    ''' </summary>
    Public Sub New(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.seachDeaerCode = seachDeaerCode
        Me.EffetiveDate = EffetiveDate
        Me.Latest = Latest
        Me.dsProducts = dsProducts
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The reply wrapper adds a Response suffix to the request's operation name in the same namespace.
''' Deserialization locates the result element inside that wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchMasterDataForSynchronzeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchMasterDataForSynchronzeResponse
    
    ''' <summary>
    ''' The XmlElement attribute with DataType base64Binary declares the byte array as base64 text.
    ''' It takes effect when XmlSerializer formatting is used for the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SearchMasterDataForSynchronzeResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The array reference is stored as is, not copied, so the instance and the caller share the
    ''' same bytes.
    ''' </summary>
    Public Sub New(ByVal SearchMasterDataForSynchronzeResult() As Byte)
        MyBase.New
        Me.SearchMasterDataForSynchronzeResult = SearchMasterDataForSynchronzeResult
    End Sub
End Class

''' <summary>
''' This class is the request for the WithAF reprint operation, even though its name lacks a Request
''' suffix. Its reply is the class with the 1 suffix below, whose wrapper is named
''' ...WithAFResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsRePrintWithAF", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfBillCommissionStatmentDetailsRePrintWithAF
    
    ''' <summary>
    ''' The first four members match the plain reprint request in name and Order. The two Booleans
    ''' at Orders 4 and 5 are the only difference on the wire, apart from the wrapper name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SelfBillID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CutOffDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public CalledFromSelfBill As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bInvoiceAF As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order follows the Order values 0 to 5. SelfBillID and DealerID are both
    ''' Integer, so swapping them in a positional call compiles silently but sends each value to the
    ''' wrong element.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.SelfBillID = SelfBillID
        Me.DealerID = DealerID
        Me.CutOffDate = CutOffDate
        Me.CalledFromSelfBill = CalledFromSelfBill
        Me.bInvoiceAF = bInvoiceAF
    End Sub
End Class

''' <summary>
''' The class name ends in 1, but WrapperName is the WithAF Response wrapper, so this type holds the
''' reply to the request class above. Code reading the result must use this type, not the similarly
''' named request class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsRePrintWithAFResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfBillCommissionStatmentDetailsRePrintWithAF1
    
    ''' <summary>
    ''' The result arrives as one DataSet member at Order 0; its tables are whatever the service
    ''' returns.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SelfBillCommissionStatmentDetailsRePrintWithAFResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SelfBillCommissionStatmentDetailsRePrintWithAFResult As System.Data.DataSet)
        MyBase.New
        Me.SelfBillCommissionStatmentDetailsRePrintWithAFResult = SelfBillCommissionStatmentDetailsRePrintWithAFResult
    End Sub
End Class

''' <summary>
''' This request has the same four members and Orders as the WithAF request, without the two flags.
''' It uses its own wrapper name, so the two operations stay distinct on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsRePrint", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfBillCommissionStatmentDetailsRePrintRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SelfBillID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CutOffDate As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Positional arguments map to Orders 0 to 3. The two Integer IDs can be swapped without a
    ''' compile error.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.SelfBillID = SelfBillID
        Me.DealerID = DealerID
        Me.CutOffDate = CutOffDate
    End Sub
End Class

''' <summary>
''' The reply to the plain reprint request carries its result as a DataSet, whereas the save
''' operations below return raw bytes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsRePrintResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfBillCommissionStatmentDetailsRePrintResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SelfBillCommissionStatmentDetailsRePrintResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SelfBillCommissionStatmentDetailsRePrintResult As System.Data.DataSet)
        MyBase.New
        Me.SelfBillCommissionStatmentDetailsRePrintResult = SelfBillCommissionStatmentDetailsRePrintResult
    End Sub
End Class

''' <summary>
''' This request sends dealer changes as a byte array rather than a DataSet; what the bytes encode
''' is agreed with the service and is not shown here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveSelfBillByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' arrChanges sits at Order 1, between the dealer code and the cut-off date, and is marked
    ''' base64Binary, so it travels as base64 text.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public arrChanges() As Byte
    
    ''' <summary>
    ''' An unset CutOffDate is sent as #1/1/0001#, not omitted.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public CutOffDate As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both the byte array and the strings are stored by reference. If the caller keeps filling the
    ''' array after construction, those later bytes are the ones sent.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.arrChanges = arrChanges
        Me.CutOffDate = CutOffDate
    End Sub
End Class

''' <summary>
''' The reply also returns a base64 byte array, which the caller must decode on its side.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveSelfBillByteResponse
    
    ''' <summary>
    ''' The result is a byte array at Order 0. The caller must check for Nothing before reading its
    ''' length.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaveSelfBillByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveSelfBillByteResult() As Byte)
        MyBase.New
        Me.SaveSelfBillByteResult = SaveSelfBillByteResult
    End Sub
End Class

''' <summary>
''' This request extends the SaveSelfBillByte request with two Booleans at Orders 3 and 4 under its
''' own wrapper name. Its reply type is SaveSelfBillByteReturnPrintData1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByteReturnPrintData", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveSelfBillByteReturnPrintData
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public arrChanges() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public CutOffDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CalledFromSelfBill As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public bInvoiceAF As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order follows Orders 0 to 4. The two Booleans are adjacent and easy to swap by
    ''' mistake.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.arrChanges = arrChanges
        Me.CutOffDate = CutOffDate
        Me.CalledFromSelfBill = CalledFromSelfBill
        Me.bInvoiceAF = bInvoiceAF
    End Sub
End Class

''' <summary>
''' The 1 suffix marks this class as the reply to SaveSelfBillByteReturnPrintData. Its wrapper is
''' named ...ReturnPrintDataResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByteReturnPrintDataResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveSelfBillByteReturnPrintData1
    
    ''' <summary>
    ''' The result is returned as base64 bytes, mirroring the SaveSelfBillByte response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaveSelfBillByteReturnPrintDataResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveSelfBillByteReturnPrintDataResult() As Byte)
        MyBase.New
        Me.SaveSelfBillByteReturnPrintDataResult = SaveSelfBillByteReturnPrintDataResult
    End Sub
End Class

''' <summary>
''' Here the site number comes first at Order 0 and the dealer code second. Positional construction
''' must follow that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierCreditNotePendingListByteRequest
    
    ''' <summary>
    ''' iLoggedinSite is sent as 0 when the parameterless constructor is used and the field is never
    ''' set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iLoggedinSite As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iLoggedinSite = iLoggedinSite
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The pending-list reply returns only a byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierCreditNotePendingListByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SupplierCreditNotePendingListByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SupplierCreditNotePendingListByteResult() As Byte)
        MyBase.New
        Me.SupplierCreditNotePendingListByteResult = SupplierCreditNotePendingListByteResult
    End Sub
End Class

''' <summary>
''' This request shares its first two members and their Orders with the plain pending-list request,
''' then adds four more at Orders 2 to 5. It uses its own wrapper name and response type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierCreditNotePendingListForManagerByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iLoggedinSite As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sSupplierReturnRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sDespatchRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iStatusID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' sSupplierReturnRef and sDespatchRef are adjacent Strings, and iSupplierID and iStatusID are
    ''' adjacent Integers. Swapping either pair compiles silently but sends the values to the wrong
    ''' elements.
    ''' </summary>
    Public Sub New(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer)
        MyBase.New
        Me.iLoggedinSite = iLoggedinSite
        Me.strDealerCode = strDealerCode
        Me.sSupplierReturnRef = sSupplierReturnRef
        Me.sDespatchRef = sDespatchRef
        Me.iSupplierID = iSupplierID
        Me.iStatusID = iStatusID
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierCreditNotePendingListForManagerByteResponse
    
    ''' <summary>
    ''' The manager list reply also comes back as base64 bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SupplierCreditNotePendingListForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SupplierCreditNotePendingListForManagerByteResult() As Byte)
        MyBase.New
        Me.SupplierCreditNotePendingListForManagerByteResult = SupplierCreditNotePendingListForManagerByteResult
    End Sub
End Class

''' <summary>
''' This is the only request in this file that carries a message header in addition to body members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="MessageComposeSelect_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class MessageComposeSelect_SecureRequest
    
    ''' <summary>
    ''' MessageHeader places this object in the SOAP header rather than inside the wrapper element,
    ''' which is why it has no Order. The header namespace matches the body namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' MessageID is the first body member. An unset value is sent as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public MessageID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The header object is the first constructor argument, although on the wire it travels
    ''' separately from the two body members.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal MessageID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.MessageID = MessageID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="MessageComposeSelect_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class MessageComposeSelect_SecureResponse
    
    ''' <summary>
    ''' The reply to the secured select returns a DataSet and carries no header.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public MessageComposeSelect_SecureResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MessageComposeSelect_SecureResult As System.Data.DataSet)
        MyBase.New
        Me.MessageComposeSelect_SecureResult = MessageComposeSelect_SecureResult
    End Sub
End Class

''' <summary>
''' This request has eight body members, more than any other request in this file. The dealer code
''' comes last, at Order 7.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnListForManagerByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sDealer As String
    
    ''' <summary>
    ''' sDealer, sRANumber, sProduct and sTrackableNumber are all Strings at Orders 0 to 3. An unset
    ''' one is sent as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sRANumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sProduct As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sTrackableNumber As String
    
    ''' <summary>
    ''' FromDate and ToDate are Dates and are always sent. An unset one carries #1/1/0001#.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public FromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ToDate As Date
    
    ''' <summary>
    ''' iProductCategoryID is sent as 0 when not assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order follows Orders 0 to 7. With four consecutive Strings and two consecutive
    ''' Dates, a positional mix-up compiles silently, so named arguments are the safer way to call
    ''' this constructor.
    ''' </summary>
    Public Sub New(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.sDealer = sDealer
        Me.sRANumber = sRANumber
        Me.sProduct = sProduct
        Me.sTrackableNumber = sTrackableNumber
        Me.FromDate = FromDate
        Me.ToDate = ToDate
        Me.iProductCategoryID = iProductCategoryID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnListForManagerByteResponse
    
    ''' <summary>
    ''' The reply returns the list as a base64 byte array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DealerReturnListForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerReturnListForManagerByteResult() As Byte)
        MyBase.New
        Me.DealerReturnListForManagerByteResult = DealerReturnListForManagerByteResult
    End Sub
End Class

''' <summary>
''' This class and its response have no EditorBrowsable attribute, so unlike the others they appear
''' in IntelliSense lists normally.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnComplete", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnCompleteRequest
    
    ''' <summary>
    ''' DealerReturnIDs sends several return IDs in one call as an Integer array in a single
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerReturnIDs() As Integer
    
    ''' <summary>
    ''' DealerReturnStatusID is a single status applied to the whole request. The same value
    ''' accompanies every ID in the array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealerReturnStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' sError appears both here and in the response. The value the service sends back is read from
    ''' DealerReturnCompleteResponse.sError, not from this instance.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sError As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The IDs array is stored by reference, not copied. Changing its elements before the call
    ''' changes what is sent.
    ''' </summary>
    Public Sub New(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal sError As String, ByVal strDealerCode As String)
        MyBase.New
        Me.DealerReturnIDs = DealerReturnIDs
        Me.DealerReturnStatusID = DealerReturnStatusID
        Me.EmployeeID = EmployeeID
        Me.sError = sError
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The reply has two body members: the Boolean outcome and the returned sError.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnCompleteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnCompleteResponse
    
    ''' <summary>
    ''' The Boolean result sits at Order 0 and sError at Order 1. A False with no text in sError is
    ''' still possible, so callers should check both.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerReturnCompleteResult As Boolean
    
    ''' <summary>
    ''' This is the error text sent back by the service; with the parameterless constructor it
    ''' starts as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sError As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerReturnCompleteResult As Boolean, ByVal sError As String)
        MyBase.New
        Me.DealerReturnCompleteResult = DealerReturnCompleteResult
        Me.sError = sError
    End Sub
End Class

''' <summary>
''' This class is the request for inserting prepay connection files, despite having no Request
''' suffix. Its reply type is PrepayConnectionFileInsertWithStatus1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PrepayConnectionFileInsertWithStatus", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PrepayConnectionFileInsertWithStatus
    
    ''' <summary>
    ''' The data to insert travels as one DataSet at Order 0, sent with whatever tables the caller
    ''' supplies.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ds As System.Data.DataSet
    
    ''' <summary>
    ''' bRunbyService and bRunImmediately are independent flags at Orders 1 and 2. Both default to
    ''' False if left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bRunbyService As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bRunImmediately As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The two Booleans are adjacent in the argument list. Swapping them compiles but changes which
    ''' flag the service receives as set.
    ''' </summary>
    Public Sub New(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.ds = ds
        Me.bRunbyService = bRunbyService
        Me.bRunImmediately = bRunImmediately
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The 1 suffix marks this class as the reply to PrepayConnectionFileInsertWithStatus. Its wrapper
''' is named ...WithStatusResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PrepayConnectionFileInsertWithStatusResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PrepayConnectionFileInsertWithStatus1
    
    ''' <summary>
    ''' The result comes back as a DataSet at Order 0. Its tables are whatever the service returns.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public PrepayConnectionFileInsertWithStatusResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PrepayConnectionFileInsertWithStatusResult As System.Data.DataSet)
        MyBase.New
        Me.PrepayConnectionFileInsertWithStatusResult = PrepayConnectionFileInsertWithStatusResult
    End Sub
End Class
