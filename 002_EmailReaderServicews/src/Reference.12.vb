' Defines the request and response message shapes for a set of SOAP operations on a remote
' service. The operations save distribution invoices, list pending invoices and credit notes,
' print or complete them, look up, search and update supplier returns, check item status and query
' the latest retail version. Each operation pairs a Request class, whose public fields become
' parts of the outgoing message, with a Response class whose fields are filled from the reply.
' Every contract is wrapped, so its body parts sit inside one element named by WrapperName, in the
' sequence set by each field's Order. Most replies return their payload as a base64 byte array,
' while the supplier-return update and item-status calls exchange DataSet objects and some replies
' send back request fields such as sMessage, dsChanges and bItemError.
Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.Xml


''' <summary>
''' Request for saving distribution invoices from despatch IDs. DebuggerStepThrough makes the
''' debugger step over this class's members. With IsWrapped set to true, every body member is
''' written inside one element with this WrapperName and WrapperNamespace, so the receiving side
''' reads the parts only under that exact name and namespace, and renaming either breaks the
''' exchange.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoiceSaveDataSet", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DistributionInvoiceSaveDataSetRequest
    
    ''' <summary>
    ''' Order values 0 to 10 fix the sequence of the body elements. The receiving serializer reads
    ''' them in that sequence, so a new field must take an Order that matches the service's
    ''' definition rather than any free number.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iDespatchIDs() As Integer
    
    ''' <summary>
    ''' Sent as a separate element from iDespatchIDs. Both arrays go into the message independently,
    ''' and nothing here checks for IDs that appear in both.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iAfterDespatchDespatchIDs() As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iCurrencyID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iWorkstationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sUserName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public bByDispatchDate As Boolean
    
    ''' <summary>
    ''' The reply has its own sMessage field, so updated text must be read from
    ''' DistributionInvoiceSaveDataSetResponse. This request object is not changed by the call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sMessage As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public bCheckProcessControl As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' The parameterless constructor lets the message serializer create an empty instance before it
    ''' fills the fields from a message. Until they are set, the fields keep their defaults: Nothing
    ''' for arrays and strings, 0 for integers and False for booleans.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name. Arrays are reference types, so an
    ''' array changed after construction but before sending goes out with its changed contents.
    ''' </summary>
    Public Sub New(ByVal iDespatchIDs() As Integer, ByVal iAfterDespatchDespatchIDs() As Integer, ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iCurrencyID As Integer, ByVal iWorkstationID As Integer, ByVal sUserName As String, ByVal bByDispatchDate As Boolean, ByVal sMessage As String, ByVal bCheckProcessControl As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.iDespatchIDs = iDespatchIDs
        Me.iAfterDespatchDespatchIDs = iAfterDespatchDespatchIDs
        Me.iSiteID = iSiteID
        Me.iEmployeeID = iEmployeeID
        Me.iCurrencyID = iCurrencyID
        Me.iWorkstationID = iWorkstationID
        Me.sUserName = sUserName
        Me.bByDispatchDate = bByDispatchDate
        Me.sMessage = sMessage
        Me.bCheckProcessControl = bCheckProcessControl
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to DistributionInvoiceSaveDataSet. It carries a byte payload and an sMessage field, read
''' in that order (Order 0, then 1).
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoiceSaveDataSetResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DistributionInvoiceSaveDataSetResponse
    
    ''' <summary>
    ''' With DataType base64Binary, XmlSerializer writes the byte array as base64 text inside one
    ''' element. The contents are opaque at this level, and whatever structure the service packed
    ''' into them has to be rebuilt by the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DistributionInvoiceSaveDataSetResult() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sMessage As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills both reply fields in one step. This is mainly useful for building a reply by hand, for
    ''' example in tests, because the serializer uses the parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal DistributionInvoiceSaveDataSetResult() As Byte, ByVal sMessage As String)
        MyBase.New
        Me.DistributionInvoiceSaveDataSetResult = DistributionInvoiceSaveDataSetResult
        Me.sMessage = sMessage
    End Sub
End Class

''' <summary>
''' EditorBrowsableState.Advanced hides this class from IntelliSense when the editor is set to hide
''' advanced members. It still compiles and can be used as normal.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNotePrintForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PendingInvoiceCreditNotePrintForManagerRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public InvoiceRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public CustomerName As String
    
    ''' <summary>
    ''' Date is a value type, so FromDate and ToDate cannot be Nothing. A field left unset goes out
    ''' as Date.MinValue, midnight on 1 January of year 1, and is not left out of the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public FromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ToDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' At Order 6 this print request filters by InvoiceTypeID, while the complete request uses
    ''' InvoiceStatusID at the same position. Apart from that, the two requests have the same fields
    ''' in the same order, so the wrapper name and this one field are all that tell them apart.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public InvoiceTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the Order sequence 0 to 7. InvoiceRef, SaleOrderRef and CustomerName are
    ''' adjacent strings, so swapped arguments compile without error and send the values under the
    ''' wrong elements.
    ''' </summary>
    Public Sub New(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.InvoiceRef = InvoiceRef
        Me.SaleOrderRef = SaleOrderRef
        Me.CustomerName = CustomerName
        Me.FromDate = FromDate
        Me.ToDate = ToDate
        Me.EmployeeID = EmployeeID
        Me.InvoiceTypeID = InvoiceTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNotePrintForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PendingInvoiceCreditNotePrintForManagerResponse
    
    ''' <summary>
    ''' The only body part of the reply is a base64 byte array. No message text comes back, unlike
    ''' DistributionInvoiceSaveDataSetResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingInvoiceCreditNotePrintForManagerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PendingInvoiceCreditNotePrintForManagerResult() As Byte)
        MyBase.New
        Me.PendingInvoiceCreditNotePrintForManagerResult = PendingInvoiceCreditNotePrintForManagerResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNoteCompleteForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PendingInvoiceCreditNoteCompleteForManagerRequest
    
    ''' <summary>
    ''' Same field sequence as PendingInvoiceCreditNotePrintForManagerRequest up to Order 5. Values
    ''' built for one request can be copied field by field into the other, except for the type or
    ''' status ID at Order 6.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public InvoiceRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public CustomerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public FromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ToDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' Status filter at Order 6. It takes the place of the InvoiceTypeID used by the print request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public InvoiceStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the arguments in the same order as their Order numbers. FromDate and ToDate are both
    ''' Date, so passing them reversed raises no compile error.
    ''' </summary>
    Public Sub New(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceStatusID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.InvoiceRef = InvoiceRef
        Me.SaleOrderRef = SaleOrderRef
        Me.CustomerName = CustomerName
        Me.FromDate = FromDate
        Me.ToDate = ToDate
        Me.EmployeeID = EmployeeID
        Me.InvoiceStatusID = InvoiceStatusID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNoteCompleteForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PendingInvoiceCreditNoteCompleteForManagerResponse
    
    ''' <summary>
    ''' The reply payload is a single base64 element, in the same form as the print reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PendingInvoiceCreditNoteCompleteForManagerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PendingInvoiceCreditNoteCompleteForManagerResult() As Byte)
        MyBase.New
        Me.PendingInvoiceCreditNoteCompleteForManagerResult = PendingInvoiceCreditNoteCompleteForManagerResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InvoicePendingListByteRequest
    
    ''' <summary>
    ''' The field name becomes the XML element name. It must stay spelled exactly as it is here, or
    ''' the service receives an element it does not match.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the two-part body: the logged-in employee ID at Order 0 and the dealer code at Order
    ''' 1.
    ''' </summary>
    Public Sub New(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InvoicePendingListByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InvoicePendingListByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InvoicePendingListByteResult() As Byte)
        MyBase.New
        Me.InvoicePendingListByteResult = InvoicePendingListByteResult
    End Sub
End Class

''' <summary>
''' Has the same two fields as InvoicePendingListByteRequest. Only the WrapperName differs, and that
''' alone decides which list operation the message is for.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePrintPendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InvoicePrintPendingListByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePrintPendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InvoicePrintPendingListByteResponse
    
    ''' <summary>
    ''' A base64 byte payload, handled the same way as InvoicePendingListByteResult.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InvoicePrintPendingListByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InvoicePrintPendingListByteResult() As Byte)
        MyBase.New
        Me.InvoicePrintPendingListByteResult = InvoicePrintPendingListByteResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnLookupList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnLookupListRequest
    
    ''' <summary>
    ''' MessageHeaderAttribute places this object in the SOAP header, not in the body, so it has no
    ''' Order. The body parts below still start at Order 0. This is the only header field among the
    ''' contracts here.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' The site ID at Order 0 is the first body part, because the header does not take part in body
    ''' ordering.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LoggedInSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header object first and then the body values. The constructor's parameter order
    ''' does not have to match where each part goes on the wire.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.LoggedInSiteID = LoggedInSiteID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnLookupListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnLookupListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SupplierReturnLookupListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SupplierReturnLookupListResult() As Byte)
        MyBase.New
        Me.SupplierReturnLookupListResult = SupplierReturnLookupListResult
    End Sub
End Class

''' <summary>
''' Sends the supplier-return changes as a live DataSet object.
''' SupplierReturnUpdateWithTransactionByteRequest sends the same kind of input as a byte array,
''' with the same dealer code and item-error flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransaction", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnUpdateWithTransactionRequest
    
    ''' <summary>
    ''' XmlSerializer handles a DataSet through its own XML form, which includes its schema as well
    ''' as its rows. The message therefore grows with the table definitions as well as with the row
    ''' count.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Sent in the request and returned again in the response. The service's value only reaches the
    ''' caller if it is read from SupplierReturnUpdateWithTransactionResponse.bItemError.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bItemError As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as given. Any edits made to it before the call is sent change
    ''' what is serialized.
    ''' </summary>
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal bItemError As Boolean)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.strDealerCode = strDealerCode
        Me.bItemError = bItemError
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnUpdateWithTransactionResponse
    
    ''' <summary>
    ''' The reply holds a result DataSet at Order 0 and a dsChanges DataSet at Order 1. Both are new
    ''' objects built from the reply and are separate from the DataSet the caller passed in.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SupplierReturnUpdateWithTransactionResult As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bItemError As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the result, the returned changes and the error flag in the same order as their Order
    ''' numbers.
    ''' </summary>
    Public Sub New(ByVal SupplierReturnUpdateWithTransactionResult As System.Data.DataSet, ByVal dsChanges As System.Data.DataSet, ByVal bItemError As Boolean)
        MyBase.New
        Me.SupplierReturnUpdateWithTransactionResult = SupplierReturnUpdateWithTransactionResult
        Me.dsChanges = dsChanges
        Me.bItemError = bItemError
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnUpdateWithTransactionByteRequest
    
    ''' <summary>
    ''' Byte form of the changes, written as base64 text. How the bytes map to a DataSet is decided
    ''' outside these contracts, so both sides must agree on that encoding.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public dsByteChanges() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bItemError As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String, ByVal bItemError As Boolean)
        MyBase.New
        Me.dsByteChanges = dsByteChanges
        Me.strDealerCode = strDealerCode
        Me.bItemError = bItemError
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnUpdateWithTransactionByteResponse
    
    ''' <summary>
    ''' Base64 result bytes at Order 0. The returned changes at Order 1 are also bytes, so this
    ''' reply holds no DataSet objects, unlike the non-Byte update reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SupplierReturnUpdateWithTransactionByteResult() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public dsByteChanges() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bItemError As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Mirrors the DataSet reply's constructor, with byte arrays in place of the two DataSets.
    ''' </summary>
    Public Sub New(ByVal SupplierReturnUpdateWithTransactionByteResult() As Byte, ByVal dsByteChanges() As Byte, ByVal bItemError As Boolean)
        MyBase.New
        Me.SupplierReturnUpdateWithTransactionByteResult = SupplierReturnUpdateWithTransactionByteResult
        Me.dsByteChanges = dsByteChanges
        Me.bItemError = bItemError
    End Sub
End Class

''' <summary>
''' Search request for supplier-return detail products, with 13 body parts from Order 0 to 12.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnDetailProductSearchWithStartingIDWithItems", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SupplierReturnID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ReturnSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SupplierID As Integer
    
    ''' <summary>
    ''' ProductName, ProductCode and BarCode are consecutive strings at Order 3 to 5. Each goes
    ''' under its own element, so a value must be put in the matching field for the service to read
    ''' it as that criterion.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ProductName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public BarCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public TrackableFormatID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public TrackableNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public bReturnedProductsOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' LocationID and intStartingDetailID come after strDealerCode, at Order 11 and 12. In the
    ''' constructor they are the last two arguments.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public LocationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public intStartingDetailID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the Order sequence 0 to 12. Many neighbouring parameters share a type, for
    ''' example the integers SupplierReturnID, ReturnSiteID and SupplierID, so a swapped argument
    ''' compiles without error and sends values under the wrong elements.
    ''' </summary>
    Public Sub New(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer)
        MyBase.New
        Me.SupplierReturnID = SupplierReturnID
        Me.ReturnSiteID = ReturnSiteID
        Me.SupplierID = SupplierID
        Me.ProductName = ProductName
        Me.ProductCode = ProductCode
        Me.BarCode = BarCode
        Me.ProductCategoryID = ProductCategoryID
        Me.TrackableFormatID = TrackableFormatID
        Me.TrackableNumber = TrackableNumber
        Me.bReturnedProductsOnly = bReturnedProductsOnly
        Me.strDealerCode = strDealerCode
        Me.LocationID = LocationID
        Me.intStartingDetailID = intStartingDetailID
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse
    
    ''' <summary>
    ''' A single base64 payload. Any rows or items inside it have to be decoded by the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SupplierReturnDetailProductSearchWithStartingIDWithItemsResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SupplierReturnDetailProductSearchWithStartingIDWithItemsResult() As Byte)
        MyBase.New
        Me.SupplierReturnDetailProductSearchWithStartingIDWithItemsResult = SupplierReturnDetailProductSearchWithStartingIDWithItemsResult
    End Sub
End Class

''' <summary>
''' Sends a DataSet of items together with a site ID and dealer code. The reply returns a DataSet
''' under the same dsItem element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnCheckCurrentItemStatus", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnCheckCurrentItemStatusRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsItem As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsItem As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsItem = dsItem
        Me.SiteID = SiteID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnCheckCurrentItemStatusResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SupplierReturnCheckCurrentItemStatusResponse
    
    ''' <summary>
    ''' A new DataSet built from the reply, not the caller's original dsItem. Changes the service
    ''' made are seen only by reading this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsItem As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsItem As System.Data.DataSet)
        MyBase.New
        Me.dsItem = dsItem
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersion", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailLatestVersionRequest
    
    ''' <summary>
    ''' sURL and bIsCompulsory are sent as body parts at Order 0 and 1, ahead of the dealer code.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sURL As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bIsCompulsory As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the three body values in Order sequence, with the URL first and the dealer code
    ''' last.
    ''' </summary>
    Public Sub New(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.sURL = sURL
        Me.bIsCompulsory = bIsCompulsory
        Me.strDealerCode = strDealerCode
    End Sub
End Class
