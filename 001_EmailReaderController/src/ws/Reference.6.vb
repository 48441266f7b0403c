' Defines the request and response message shapes for ten operations of one SOAP service called
' through WCF, as twenty classes that hold only public fields and two constructors each. A caller
' fills a request class. The client channel writes its fields into one wrapper element, in the
' sequence given by each field's Order value. The reply is read back into the paired class whose
' WrapperName ends in "Response"; that class has a single field holding either a byte array or a
' DataSet. No class keeps shared state or calls another, so nothing here imposes an order of calls
' beyond request-then-response.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace ws
    
    ''' <summary>
    ''' Request for SearchSelfInvoicesForPeriodWithRange. IsWrapped:=true puts all body fields
    ''' inside one element named by WrapperName in WrapperNamespace. No field sets a Name, so each
    ''' field name is also its XML element name, and renaming a field changes the wire format.
    ''' EditorBrowsableState.Advanced can hide the class from IntelliSense lists, and
    ''' DebuggerStepThrough makes the debugger step over its constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithRange", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchSelfInvoicesForPeriodWithRange
        
        ''' <summary>
        ''' Order:=0 makes this the first child of the wrapper. Every request class here carries
        ''' strDealerCode, but at different positions, so its place in one class says nothing about
        ''' another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Date is a value type, so this element is always sent. If left unset, it goes out as
        ''' Date.MinValue (0001-01-01T00:00:00) rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public CutOffDate As Date
        
        ''' <summary>
        ''' Sent alongside CutOffDate as a separate element. Nothing on this side makes either value
        ''' depend on the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public IgnoreDate As Boolean
        
        ''' <summary>
        ''' Integer default is 0, so a request built with the parameterless constructor sends 0
        ''' here, not an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DealerCategoryID As Integer
        
        ''' <summary>
        ''' Passed as one string. Any list format inside it is agreed with the service and is
        ''' neither built nor checked by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealerIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public CalledFromSelfBill As Boolean
        
        ''' <summary>
        ''' Third Boolean in this contract, next to CalledFromSelfBill. Their values go out
        ''' unrelated to each other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public WithoutSourceTables As Boolean
        
        ''' <summary>
        ''' Carried as plain text together with strLessThan. No parsing, comparison or range check
        ''' happens on this side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strGreaterThan As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strLessThan As String
        
        ''' <summary>
        ''' Leaves every field at its type default: Nothing for strings, False for Booleans, 0 for
        ''' Integers and Date.MinValue for dates.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors Order 0 to 8, so positional arguments line up with the body
        ''' sequence. Swapping two same-typed arguments still compiles. For example, passing
        ''' WithoutSourceTables where CalledFromSelfBill belongs silently sends each flag in the
        ''' other's element, so named arguments are the surer way to call this.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal strGreaterThan As String, ByVal strLessThan As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.CutOffDate = CutOffDate
            Me.IgnoreDate = IgnoreDate
            Me.DealerCategoryID = DealerCategoryID
            Me.DealerIDs = DealerIDs
            Me.CalledFromSelfBill = CalledFromSelfBill
            Me.WithoutSourceTables = WithoutSourceTables
            Me.strGreaterThan = strGreaterThan
            Me.strLessThan = strLessThan
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SearchSelfInvoicesForPeriodWithRange. Incoming replies are matched by
    ''' WrapperName "…Response" and its namespace, not by the class name, whose trailing 1 only
    ''' separates it from the request type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithRangeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchSelfInvoicesForPeriodWithRange1
        
        ''' <summary>
        ''' XmlElementAttribute with DataType base64Binary applies when the XmlSerializer handles
        ''' the message. Either way the byte array travels as base64 text and is handed back as raw
        ''' bytes with no interpretation here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SearchSelfInvoicesForPeriodWithRangeResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, so later changes the caller makes to that array show
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal SearchSelfInvoicesForPeriodWithRangeResult() As Byte)
            MyBase.New
            Me.SearchSelfInvoicesForPeriodWithRangeResult = SearchSelfInvoicesForPeriodWithRangeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SearchSelfInvoicesForFreeTextOnlyWithDealerIds. It sends a single DealerID and a
    ''' DealerList string as separate elements, plus a category id, all under the shared namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForFreeTextOnlyWithDealerIds", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchSelfInvoicesForFreeTextOnlyWithDealerIds
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' DealerID and DealerCategoryID are both Integer and both default to 0. An unset one is
        ''' indistinguishable on the wire from an explicit 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DealerID As Integer
        
        ''' <summary>
        ''' String list sent verbatim, in addition to DealerID. The class does not reconcile the
        ''' two.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DealerCategoryID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 to 3. DealerID and DealerCategoryID share a type, so swapping
        ''' them compiles and sends each id in the other's element.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal DealerList As String, ByVal DealerCategoryID As Integer)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.DealerID = DealerID
            Me.DealerList = DealerList
            Me.DealerCategoryID = DealerCategoryID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SearchSelfInvoicesForFreeTextOnlyWithDealerIds, matched on the wire by its
    ''' "…Response" wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchSelfInvoicesForFreeTextOnlyWithDealerIds1
        
        ''' <summary>
        ''' The result arrives as a whole DataSet object, not as bytes. It holds Nothing when the
        ''' instance was made through the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult As System.Data.DataSet)
            MyBase.New
            Me.SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult = SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SelfBillCommissionStatmentDetailsFromSelfBill. The wrapper name is compared
    ''' exactly as written, so any change to its spelling stops the service from recognising the
    ''' message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsFromSelfBill", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SelfBillCommissionStatmentDetailsFromSelfBill
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public CutOffDate As Date
        
        ''' <summary>
        ''' A Boolean named ignore, sent in position 2 between the cut-off date and the dealer list
        ''' string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ignore As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public CalledFromSelfBill As Boolean
        
        ''' <summary>
        ''' bInvoiceAF and bGenerateSB close the body at Order 5 and 6. Both default to False when
        ''' unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public bInvoiceAF As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public bGenerateSB As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters, four of them Boolean: ignore, CalledFromSelfBill, bInvoiceAF and
        ''' bGenerateSB. A misplaced positional Boolean compiles and sends the wrong flag, so
        ''' argument order here must match Order exactly.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal bGenerateSB As Boolean)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.CutOffDate = CutOffDate
            Me.ignore = ignore
            Me.strDealerList = strDealerList
            Me.CalledFromSelfBill = CalledFromSelfBill
            Me.bInvoiceAF = bInvoiceAF
            Me.bGenerateSB = bGenerateSB
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SelfBillCommissionStatmentDetailsFromSelfBill. Its single field carries the
    ''' result as base64-encoded bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsFromSelfBillResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SelfBillCommissionStatmentDetailsFromSelfBill1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SelfBillCommissionStatmentDetailsFromSelfBillResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than a copy.
        ''' </summary>
        Public Sub New(ByVal SelfBillCommissionStatmentDetailsFromSelfBillResult() As Byte)
            MyBase.New
            Me.SelfBillCommissionStatmentDetailsFromSelfBillResult = SelfBillCommissionStatmentDetailsFromSelfBillResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SelfBillCommissionStatmentDetailsRePrintWithAF. It shares its first four
    ''' elements with SelfBillCommissionStatmentDetailsRePrintRequest and adds CalledFromSelfBill
    ''' and bInvoiceAF at Order 4 and 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsRePrintWithAF", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SelfBillCommissionStatmentDetailsRePrintWithAF
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' SelfBillID and DealerID are adjacent Integers. Both default to 0 and both go out as
        ''' numbers with no check here.
        ''' </summary>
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
        ''' Parameter order follows Order 0 to 5. Passing DealerID before SelfBillID compiles and
        ''' sends each id under the other's element name.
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
    ''' Response for SelfBillCommissionStatmentDetailsRePrintWithAF. Unlike the FromSelfBill
    ''' variant, it returns a DataSet, not bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsRePrintWithAFResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SelfBillCommissionStatmentDetailsRePrintWithAF1
        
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
    ''' The class name ends in Request but WrapperName does not. The wire element is always taken
    ''' from WrapperName, so the class can be renamed without effect while the wrapper name cannot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsRePrint", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SelfBillCommissionStatmentDetailsRePrintRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SelfBillID As Integer
        
        ''' <summary>
        ''' Same position and type as in the WithAF variant, so code moving between the two request
        ''' classes keeps the same argument sequence for the first four values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public CutOffDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map to Order 0 to 3. No field is validated, so a 0 SelfBillID or Date.MinValue
        ''' cut-off is sent as given.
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
    ''' Response for SelfBillCommissionStatmentDetailsRePrint. It has the same shape as the WithAF
    ''' response and its DataSet result under a different element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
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
    ''' Request for SaveSelfBillByte. The changes travel as a byte array between the dealer code and
    ''' the cut-off date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveSelfBillByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Sent as base64 text. This class neither builds nor inspects the bytes, so their layout
        ''' is fixed only by the caller and the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public arrChanges() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public CutOffDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is stored by reference, so filling or altering it after construction but
        ''' before sending changes what goes out.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.arrChanges = arrChanges
            Me.CutOffDate = CutOffDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaveSelfBillByte. Its result is also raw bytes, left for the caller to
    ''' interpret.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveSelfBillByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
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
    ''' Request for SaveSelfBillByteReturnPrintData. Its first three elements match
    ''' SaveSelfBillByteRequest in name, type and Order, and two Boolean flags follow at positions 3
    ''' and 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByteReturnPrintData", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveSelfBillByteReturnPrintData
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Same base64 byte payload as in SaveSelfBillByteRequest, under the same element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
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
        ''' Positional order is code, bytes, date, CalledFromSelfBill, bInvoiceAF. The two trailing
        ''' Booleans can be swapped without a compile error.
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
    ''' Response for SaveSelfBillByteReturnPrintData, matched by the "…Response" wrapper. Its result
    ''' is base64 bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSelfBillByteReturnPrintDataResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveSelfBillByteReturnPrintData1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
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
    ''' Request for DealerReturnDeatailSelectWithDealerInfo. Unlike the self-bill requests,
    ''' strDealerCode comes last here, at Order 4, so code ported from those classes must not assume
    ''' it is first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnDeatailSelectWithDealerInfo", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnDeatailSelectWithDealerInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iDealerReturnID As Integer
        
        ''' <summary>
        ''' Second of three Integer ids in this body: return id, detail id and dealer id. Each
        ''' defaults to 0 and is sent unchecked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iDealerReturnDetailID As Integer
        
        ''' <summary>
        ''' Sits between the two id pairs at Order 2. Defaults to False when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bAuthorisedOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iDealerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The three Integer parameters are separated only by the Boolean. Mixing up
        ''' iDealerReturnID and iDealerReturnDetailID still compiles and sends swapped ids.
        ''' </summary>
        Public Sub New(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal iDealerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iDealerReturnID = iDealerReturnID
            Me.iDealerReturnDetailID = iDealerReturnDetailID
            Me.bAuthorisedOnly = bAuthorisedOnly
            Me.iDealerID = iDealerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DealerReturnDeatailSelectWithDealerInfo. Its result comes back as base64 bytes,
    ''' not a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnDeatailSelectWithDealerInfoResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnDeatailSelectWithDealerInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerReturnDeatailSelectWithDealerInfoResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DealerReturnDeatailSelectWithDealerInfoResult() As Byte)
            MyBase.New
            Me.DealerReturnDeatailSelectWithDealerInfoResult = DealerReturnDeatailSelectWithDealerInfoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DealerReturnReceiveOpenSelectedForNewDealerReturn. It carries one return id, two
    ''' Boolean selectors and the dealer code last at Order 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedForNewDealerReturn", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnReceiveOpenSelectedForNewDealerReturn
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerReturnID As Integer
        
        ''' <summary>
        ''' bGetCustomerData and bGetSaleData are independent flags. Both False is a legal request
        ''' as far as this class is concerned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bGetCustomerData As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bGetSaleData As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' bGetCustomerData precedes bGetSaleData both here and in Order. Reversing them compiles
        ''' but sends each flag under the other's name.
        ''' </summary>
        Public Sub New(ByVal DealerReturnID As Integer, ByVal bGetCustomerData As Boolean, ByVal bGetSaleData As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.DealerReturnID = DealerReturnID
            Me.bGetCustomerData = bGetCustomerData
            Me.bGetSaleData = bGetSaleData
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DealerReturnReceiveOpenSelectedForNewDealerReturn. Its result is a whole
    ''' DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedForNewDealerReturnResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnReceiveOpenSelectedForNewDealerReturn1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerReturnReceiveOpenSelectedForNewDealerReturnResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DealerReturnReceiveOpenSelectedForNewDealerReturnResult As System.Data.DataSet)
            MyBase.New
            Me.DealerReturnReceiveOpenSelectedForNewDealerReturnResult = DealerReturnReceiveOpenSelectedForNewDealerReturnResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaveDealerReturnWithTransactionByte. It is the only request here whose first
    ''' element is a byte array, with strDealerCode second.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnWithTransactionByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveDealerReturnWithTransactionByteRequest
        
        ''' <summary>
        ''' Sent as base64 text. The bytes pass through untouched, and their meaning is settled
        ''' outside this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsByteChanges() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Note the order: bytes first, then dealer code, the reverse of the SaveSelfBillByte
        ''' requests. Since the types differ, a swap fails to compile rather than sending wrong
        ''' data.
        ''' </summary>
        Public Sub New(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String)
            MyBase.New
            Me.dsByteChanges = dsByteChanges
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaveDealerReturnWithTransactionByte. It closes the set of request and response
    ''' pairs and returns base64 bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnWithTransactionByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveDealerReturnWithTransactionByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaveDealerReturnWithTransactionByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference unchanged. A Nothing argument leaves the field Nothing.
        ''' </summary>
        Public Sub New(ByVal SaveDealerReturnWithTransactionByteResult() As Byte)
            MyBase.New
            Me.SaveDealerReturnWithTransactionByteResult = SaveDealerReturnWithTransactionByteResult
        End Sub
    End Class
    
End Namespace
