' Request and response message classes for a SOAP service, one pair per operation, covering
' pending invoice and credit note lists, supplier returns, item status checks and a version
' lookup. Each request is written as one element named by its WrapperName, with its body members
' nested inside it in the sequence set by their Order values, all under the same service
' namespace; each response is read back the same way. A request can be built with its full
' constructor or by setting its public fields, and the parameterless constructor leaves every
' field at its default so an empty instance can be created and filled field by field. Most
' responses return a byte array marked base64Binary, while the supplier return update, item status
' and version operations use DataSet or String members instead.
Imports System.ComponentModel
Imports System.ServiceModel

Namespace ws
    
    ''' <summary>
    ''' IsWrapped:=true nests the eight body members below inside a single element named
    ''' PendingInvoiceCreditNotePrintForManager, so that name must match what the service expects or
    ''' the request is not recognised. EditorBrowsableState.Advanced hides the type from default
    ''' IntelliSense lists, and DebuggerStepThrough makes the debugger step over its constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNotePrintForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingInvoiceCreditNotePrintForManagerRequest
        
        ''' <summary>
        ''' Order values run from 0 to 7 without gaps and fix the element sequence in the body;
        ''' renumbering, renaming a member or changing its Namespace alters the XML, so the service
        ''' would no longer read the value where it looks for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public InvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public CustomerName As String
        
        ''' <summary>
        ''' Date is a value type, so FromDate is never Nothing: if it is not set it stays
        ''' Date.MinValue and that value is still sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public FromDate As Date
        
        ''' <summary>
        ''' Nothing here checks that ToDate is on or after FromDate; the pair is passed through
        ''' exactly as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public ToDate As Date
        
        ''' <summary>
        ''' Integer fields default to 0 when left unset, and 0 is written to the message like any
        ''' other value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' At Order 6 this request carries InvoiceTypeID, whereas the complete request further down
        ''' carries InvoiceStatusID in the same slot, so the two are not interchangeable even though
        ''' their other members match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public InvoiceTypeID As Integer
        
        ''' <summary>
        ''' Every request class in this file ends up carrying strDealerCode as a string body member,
        ''' and no response class echoes it back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves strings and arrays as Nothing, dates at Date.MinValue and integers at 0, so a
        ''' request built this way sends those defaults unless fields are assigned afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters are taken in the same sequence as the Order values, 0 through 7, which keeps
        ''' the call site aligned with the element layout.
        ''' </summary>
        Public Sub New(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            ' Me. is required because each parameter has the same name as the field; Visual Basic
            ' names are case-insensitive, so without it the line would assign the parameter to
            ' itself and the field would keep its default.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNotePrintForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingInvoiceCreditNotePrintForManagerResponse
        
        ''' <summary>
        ''' DataType base64Binary makes XML serialization write the byte array as base64 text inside
        ''' one element; the bytes themselves are returned unchanged to the caller, who must
        ''' interpret them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingInvoiceCreditNotePrintForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PendingInvoiceCreditNotePrintForManagerResult() As Byte)
            MyBase.New
            ' Arrays are reference types, so this stores the caller's array itself; later changes
            ' made through either reference are visible through the other.
            Me.PendingInvoiceCreditNotePrintForManagerResult = PendingInvoiceCreditNotePrintForManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as the print request above except for the member at Order 6; only the wrapper
    ''' name and that member tell the two operations apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNoteCompleteForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingInvoiceCreditNoteCompleteForManagerRequest
        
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
        ''' Occupies the slot that InvoiceTypeID holds in the print request, under its own element
        ''' name, so a value meant for one operation cannot be carried over by field name to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public InvoiceStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
    
    ''' <summary>
    ''' Like the other byte-returning responses here, the single Result member at Order 0 is the
    ''' whole reply body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNoteCompleteForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class PendingInvoiceCreditNoteCompleteForManagerResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
    
    ''' <summary>
    ''' Carries just two body members, the same two as InvoicePrintPendingListByteRequest further
    ''' down; the WrapperName is the only thing that routes the two to different operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InvoicePendingListByteRequest
        
        ''' <summary>
        ''' The member name becomes the element name in the message, so its exact spelling has to
        ''' stay as it is for the service to match it.
        ''' </summary>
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
    
    ''' <summary>
    ''' The response wrapper is the request wrapper name with Response appended, the pattern every
    ''' response class in this file follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InvoicePendingListByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
    ''' Structurally identical to InvoicePendingListByteRequest, including member names and Order
    ''' values; swapping one class for the other changes only the operation invoked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePrintPendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePrintPendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InvoicePrintPendingListByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
    
    ''' <summary>
    ''' The only class in this file that carries a message header, so it is also the only request
    ''' whose constructor takes an extra object before its body values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnLookupList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SupplierReturnLookupListRequest
        
        ''' <summary>
        ''' MessageHeaderAttribute places this object in the SOAP header rather than inside the
        ''' wrapper element, which is why it has no Order value; the body members below still start
        ''' at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Named LoggedInSiteID here, unlike the LogedInEmployeeID members above; each spelling
        ''' must match its own element exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LoggedInSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header and body values are set together here, but the header is serialized separately
        ''' from the two body members that follow it in the parameter list.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.LoggedInSiteID = LoggedInSiteID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnLookupListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SupplierReturnLookupListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
    ''' Unlike the earlier classes, this pair lacks the EditorBrowsable attribute, so both types
    ''' show in normal IntelliSense lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransaction", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SupplierReturnUpdateWithTransactionRequest
        
        ''' <summary>
        ''' The DataSet is serialized as XML together with its schema, so the whole set of tables
        ''' and rows travels in the request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' bItemError is sent in the request and is also a member of the response, so the value the
        ''' service returns lands in the response object, not back in this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bItemError As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal bItemError As Boolean)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.strDealerCode = strDealerCode
            Me.bItemError = bItemError
        End Sub
    End Class
    
    ''' <summary>
    ''' Besides the Result DataSet at Order 0, the response repeats dsChanges and bItemError from
    ''' the request; after a call the caller must read those two from the response, because the
    ''' request instance keeps the values it was sent with.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SupplierReturnUpdateWithTransactionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SupplierReturnUpdateWithTransactionResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bItemError As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SupplierReturnUpdateWithTransactionResult As System.Data.DataSet, ByVal dsChanges As System.Data.DataSet, ByVal bItemError As Boolean)
            MyBase.New
            Me.SupplierReturnUpdateWithTransactionResult = SupplierReturnUpdateWithTransactionResult
            Me.dsChanges = dsChanges
            Me.bItemError = bItemError
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three members as SupplierReturnUpdateWithTransactionRequest, but the changes travel as
    ''' a base64 byte array instead of a DataSet, giving callers a second wire form for the same
    ''' kind of update.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SupplierReturnUpdateWithTransactionByteRequest
        
        ''' <summary>
        ''' Unlike the DataSet form, the bytes carry no schema the service can read directly from
        ''' the XML; it receives exactly the array supplied here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SupplierReturnUpdateWithTransactionByteResponse
        
        ''' <summary>
        ''' Both the Result and the echoed dsByteChanges are base64 byte arrays, so each must be
        ''' decoded by the caller in whatever form was used to produce them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SupplierReturnUpdateWithTransactionByteResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsByteChanges() As Byte
        
        ''' <summary>
        ''' Returned alongside the arrays in the same way as in the DataSet response, at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bItemError As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SupplierReturnUpdateWithTransactionByteResult() As Byte, ByVal dsByteChanges() As Byte, ByVal bItemError As Boolean)
            MyBase.New
            Me.SupplierReturnUpdateWithTransactionByteResult = SupplierReturnUpdateWithTransactionByteResult
            Me.dsByteChanges = dsByteChanges
            Me.bItemError = bItemError
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest request here, with thirteen body members ordered 0 through 12; any member added
    ''' or removed shifts that sequence and must match the service definition.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnDetailProductSearchWithStartingIDWithItems", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SupplierReturnID As Integer
        
        ''' <summary>
        ''' ReturnSiteID and SupplierID are plain integers, so an unset value is sent as 0 rather
        ''' than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ReturnSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ProductName As String
        
        ''' <summary>
        ''' ProductName, ProductCode and BarCode stay Nothing unless assigned; the constructor
        ''' copies whatever it is given, including Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Boolean defaults to False, so a request built with the parameterless constructor
        ''' always sends False here unless the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public bReturnedProductsOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public LocationID As Integer
        
        ''' <summary>
        ''' Placed last at Order 12, after LocationID; it follows strDealerCode at Order 10, so the
        ''' dealer code is not the final element in this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public intStartingDetailID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence 0 to 12, so a caller passing them positionally must
        ''' keep the same order to avoid swapping same-typed integers or strings silently.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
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
    ''' Sends a DataSet of items plus a site and dealer code; the response returns a DataSet under
    ''' the same member name dsItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnCheckCurrentItemStatus", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SupplierReturnCheckCurrentItemStatusRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsItem As System.Data.DataSet
        
        ''' <summary>
        ''' SiteID is an Integer and defaults to 0 when not set.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnCheckCurrentItemStatusResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SupplierReturnCheckCurrentItemStatusResponse
        
        ''' <summary>
        ''' The response's only member reuses the request's name dsItem at Order 0, so the caller
        ''' reads the returned items from here rather than from the DataSet it sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsItem As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as given; no copy of the tables is made.
        ''' </summary>
        Public Sub New(ByVal dsItem As System.Data.DataSet)
            MyBase.New
            Me.dsItem = dsItem
        End Sub
    End Class
    
    ''' <summary>
    ''' Version lookup whose sURL and bIsCompulsory members also appear in the response, so their
    ''' returned values must be read from the response object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersion", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RetailLatestVersionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sURL As String
        
        ''' <summary>
        ''' Defaults to False when the parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsCompulsory As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RetailLatestVersionResponse
        
        ''' <summary>
        ''' The Result member is a String at Order 0, ahead of the two echoed members at Orders 1
        ''' and 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public RetailLatestVersionResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sURL As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bIsCompulsory As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RetailLatestVersionResult As String, ByVal sURL As String, ByVal bIsCompulsory As Boolean)
            MyBase.New
            Me.RetailLatestVersionResult = RetailLatestVersionResult
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds b64BitVersion at Order 2, which moves strDealerCode to Order 3 compared with
    ''' RetailLatestVersionRequest, so the two requests do not share a layout even for their common
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionNew", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RetailLatestVersionNewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sURL As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsCompulsory As Boolean
        
        ''' <summary>
        ''' Of the four request members, only this one and strDealerCode are absent from the
        ''' response below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public b64BitVersion As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal b64BitVersion As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
            Me.b64BitVersion = b64BitVersion
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as RetailLatestVersionResponse apart from the wrapper name and the Result member
    ''' name, both of which must match the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionNewResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RetailLatestVersionNewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public RetailLatestVersionNewResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sURL As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bIsCompulsory As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence: the String result first, then the echoed sURL and
        ''' bIsCompulsory.
        ''' </summary>
        Public Sub New(ByVal RetailLatestVersionNewResult As String, ByVal sURL As String, ByVal bIsCompulsory As Boolean)
            MyBase.New
            Me.RetailLatestVersionNewResult = RetailLatestVersionNewResult
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
        End Sub
    End Class
End Namespace
