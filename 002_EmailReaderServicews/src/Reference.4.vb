
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskList02
    
    ''' <summary>
    ''' Order 0 puts this first in the wrapper, so the body reads as a TaskList02 element holding
    ''' AudienceID, Status, DateFrom, DateTo and strDealerCode in that sequence; renumbering any
    ''' Order changes the XML the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public AudienceID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public Status As Integer
    
    ''' <summary>
    ''' Date is a value type, so an instance built with the parameterless constructor carries
    ''' Date.MinValue (1 January of year 1) here rather than no date; set both DateFrom and DateTo
    ''' whenever a range is meant.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DateTo As Date
    
    ''' <summary>
    ''' Every contract except ImportAndSaveCustmorAddressRequest sends the dealer code under this
    ''' field name, and the element name on the wire comes from the field name, so renaming the
    ''' field renames the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its default (0 for Integer, Date.MinValue for Date, Nothing for
    ''' String) so a caller can set fields one at a time; the DebuggerStepThrough attribute on the
    ''' class makes the debugger step over this and the other constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name. The parameters shadow the fields,
    ''' which is why Me. is needed on the left: without it each line would assign the parameter to
    ''' itself and leave the field at its default.
    ''' </summary>
    Public Sub New(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String)
        MyBase.New
        Me.AudienceID = AudienceID
        Me.Status = Status
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for TaskList02. The trailing 1 only keeps the class name apart from the request class;
''' WrapperName TaskList02Response is what the incoming reply element must match, so renaming the
''' class leaves the wire format unchanged while editing WrapperName stops replies from mapping onto
''' this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskList021
    
    ''' <summary>
    ''' The whole reply is one DataSet, so its tables and columns are whatever the service puts in
    ''' it; callers find them by name at run time rather than through typed members, and nothing
    ''' here checks that a given table is present.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TaskList02Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaskList02Result As System.Data.DataSet)
        MyBase.New
        Me.TaskList02Result = TaskList02Result
    End Sub
End Class

''' <summary>
''' First of three task-update requests with separate wrapper names: this one sends only Status,
''' TaskID and the dealer code, TaskUpdate02 adds CallID and AssignedEmployeeID, and TaskUpdate03
''' adds RemindLater.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskUpdate01
    
    ''' <summary>
    ''' Status leads here at Order 0, whereas in TaskList02 it is second; Order numbering is local
    ''' to each wrapper, so the same field name can sit at different positions in different
    ''' messages.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public Status As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public TaskID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters run in the same sequence as the Order values (Status 0, TaskID 1, strDealerCode
    ''' 2), which keeps positional calls aligned with the wire layout.
    ''' </summary>
    Public Sub New(ByVal Status As Integer, ByVal TaskID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.Status = Status
        Me.TaskID = TaskID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for TaskUpdate01 holding a single Integer whose meaning is set by the service; an instance
''' from the parameterless constructor also holds 0, so a 0 read from this field alone does not show
''' whether a reply was filled in.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskUpdate011
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TaskUpdate01Result As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaskUpdate01Result As Integer)
        MyBase.New
        Me.TaskUpdate01Result = TaskUpdate01Result
    End Sub
End Class

''' <summary>
''' Update request that also names a CallID and an AssignedEmployeeID, sent under its own
''' TaskUpdate02 wrapper so the service tells it apart from the other two task updates by element
''' name, not by which fields are present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskUpdate02
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public Status As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public TaskID As Integer
    
    ''' <summary>
    ''' CallID and AssignedEmployeeID sit at Order 2 and 3, between TaskID and strDealerCode, so the
    ''' dealer code moves to position 4 in this message compared with position 2 in TaskUpdate01.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public CallID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public AssignedEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Example: New(2, 15, 7, 40, code) fills Status=2, TaskID=15, CallID=7, AssignedEmployeeID=40
    ''' and strDealerCode=code; the four Integers share one type, so swapping two arguments compiles
    ''' without error and sends the wrong values.
    ''' </summary>
    Public Sub New(ByVal Status As Integer, ByVal TaskID As Integer, ByVal CallID As Integer, ByVal AssignedEmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.Status = Status
        Me.TaskID = TaskID
        Me.CallID = CallID
        Me.AssignedEmployeeID = AssignedEmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for TaskUpdate02, matched by the TaskUpdate02Response wrapper; like the other update
''' replies it carries one Integer result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskUpdate021
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TaskUpdate02Result As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaskUpdate02Result As Integer)
        MyBase.New
        Me.TaskUpdate02Result = TaskUpdate02Result
    End Sub
End Class

''' <summary>
''' Update request that carries a RemindLater date in place of the call and employee fields of
''' TaskUpdate02.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskUpdate03
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public Status As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public TaskID As Integer
    
    ''' <summary>
    ''' Serialized as an XML dateTime, so the Kind of the Date matters: a Utc value is written with
    ''' a Z suffix, a Local value with the machine's offset, and an Unspecified value with no zone
    ''' at all, which the service then reads under its own rules.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public RemindLater As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Status As Integer, ByVal TaskID As Integer, ByVal RemindLater As Date, ByVal strDealerCode As String)
        MyBase.New
        Me.Status = Status
        Me.TaskID = TaskID
        Me.RemindLater = RemindLater
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for TaskUpdate03, holding one Integer result under the TaskUpdate03Response wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TaskUpdate031
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TaskUpdate03Result As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TaskUpdate03Result As Integer)
        MyBase.New
        Me.TaskUpdate03Result = TaskUpdate03Result
    End Sub
End Class

''' <summary>
''' Commission listing request. Unlike the task contracts it also sends an authentication object as
''' a SOAP header, and it filters on six Integer ids and two date ranges.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class StaffCommissionDetailListRequest
    
    ''' <summary>
    ''' MessageHeaderAttribute sends this object in the SOAP header, outside the
    ''' StaffCommissionDetailList wrapper, so it takes no Order and its place among the fields does
    ''' not shift the positions of the body members.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' The six Integer ids occupy Order 0 to 5, the four dates 6 to 9 and the dealer code 10; any
    ''' id left unset travels as 0 rather than being left out.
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
    ''' Two date ranges, one on sale date (Order 6 and 7) and one on invoice date (Order 8 and 9);
    ''' each pair is sent independently, and an unset bound travels as Date.MinValue.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public SaleDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SaleDateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public InvoiceDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public InvoiceDateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header object first and then the eleven body values in Order sequence, for example
    ''' New(auth, 0, 12, 0, 0, 0, 0, from, to, from2, to2, code) sets SaleOrderID to 12 and leaves
    ''' the other ids at 0.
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
''' Reply for the commission listing; here the class name and WrapperName agree, unlike the task
''' replies that end in 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class StaffCommissionDetailListResponse
    
    ''' <summary>
    ''' The listed commission rows come back as a DataSet whose table layout is set by the service.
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
''' Save request that sends a whole DataSet of commission rows along with the same authentication
''' header used by the listing request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class StaffCommissionDetailSaveRequest
    
    ''' <summary>
    ''' Sent as a SOAP header as in StaffCommissionDetailListRequest, so both commission operations
    ''' carry the credentials object outside their body wrappers.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' The DataSet writes its own schema and rows, including their row states, into the body, so
    ''' the service receives added, changed and deleted rows as the caller's DataSet marked them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsSource As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.dsSource = dsSource
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for the save operation under the StaffCommissionDetailSaveResponse wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class StaffCommissionDetailSaveResponse
    
    ''' <summary>
    ''' The save returns a DataSet rather than a count or flag, so any rows or values the service
    ''' sends back are read from this field, not from the DataSet that was sent.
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
''' Unlike the classes around it, this request and its response lack the EditorBrowsable Advanced
''' attribute, so they appear in IntelliSense by default. The two DataTables go out in the request
''' and come back in the response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CalculateSaleOrderStaffCommission", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CalculateSaleOrderStaffCommissionRequest
    
    ''' <summary>
    ''' A DataTable serializes with its own schema, so the column layout the caller builds is what
    ''' the service receives; the same table object is not shared with the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dtSaleOrderDetail As System.Data.DataTable
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dtConnectionComponent As System.Data.DataTable
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SaleDate As Date
    
    ''' <summary>
    ''' Boolean flag passed through as given; it sits at Order 3 between SaleDate and strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public bUpdateDataTable As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both tables by reference; because the call sends serialized copies, changes the
    ''' service makes reach the caller only through the response fields.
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
''' Reply returning a Decimal result together with both tables, so a caller reads the computed
''' amount from CalculateSaleOrderStaffCommissionResult and any updated rows from the two table
''' fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CalculateSaleOrderStaffCommissionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CalculateSaleOrderStaffCommissionResponse
    
    ''' <summary>
    ''' Decimal keeps the returned amount in base-ten digits, so a value such as 12.35 arrives
    ''' without the rounding a Double could add.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CalculateSaleOrderStaffCommissionResult As Decimal
    
    ''' <summary>
    ''' These echo the request's table names and carry the service's versions of the tables; an
    ''' instance from the parameterless constructor holds Nothing in both.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dtSaleOrderDetail As System.Data.DataTable
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dtConnectionComponent As System.Data.DataTable
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows Order 0, 1 and 2: the result first, then the sale order detail
    ''' table, then the connection component table.
    ''' </summary>
    Public Sub New(ByVal CalculateSaleOrderStaffCommissionResult As Decimal, ByVal dtSaleOrderDetail As System.Data.DataTable, ByVal dtConnectionComponent As System.Data.DataTable)
        MyBase.New
        Me.CalculateSaleOrderStaffCommissionResult = CalculateSaleOrderStaffCommissionResult
        Me.dtSaleOrderDetail = dtSaleOrderDetail
        Me.dtConnectionComponent = dtConnectionComponent
    End Sub
End Class

''' <summary>
''' Address import request. The wrapper name keeps the spelling Custmor, and the service matches on
''' that exact text, so correcting it here alone would stop the call from being recognised.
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
    ''' The XmlElement DataType base64Binary makes the byte array travel as base64 text; for example
    ''' the bytes 1, 2, 3 are written as AQID, and a Nothing array is not the same as a zero-length
    ''' one on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public data() As Byte
    
    ''' <summary>
    ''' This contract names the field dealerCode, so the element is dealerCode rather than the
    ''' strDealerCode used by every other message here; both sides must keep that name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public dealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the byte array by reference, so changes the caller makes to the array before sending
    ''' appear in the request.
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
''' Reply for the address import, holding one Integer result under the
''' ImportAndSaveCustmorAddressResponse wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveCustmorAddressResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ImportAndSaveCustmorAddressResponse
    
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
''' The wrapper name contains spaces, Product Department List, while the class name drops them; the
''' wrapper text must stay exactly as written, spaces included, to match the service's operation
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Product Department List", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductDepartmentList
    
    ''' <summary>
    ''' Two Integer filters and the dealer code, in Order 0, 1 and 2; an unset filter travels as 0.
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
    
    Public Sub New(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.DepartmentID = DepartmentID
        Me.ProductTypeID = ProductTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply class ending in 1 to keep it apart from the request class, with the spaced wrapper name
''' Product Department ListResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Product Department ListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductDepartmentList1
    
    ''' <summary>
    ''' XmlElementAttribute sets the element name to Product Department ListResult, spaces included,
    ''' while the field name has none; the attribute text, not the field name, is what the reply
    ''' must carry.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Product Department ListResult")>  _
    Public ProductDepartmentListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ProductDepartmentListResult As System.Data.DataSet)
        MyBase.New
        Me.ProductDepartmentListResult = ProductDepartmentListResult
    End Sub
End Class

''' <summary>
''' Category listing request with a spaced wrapper name, following the same pattern as
''' ProductDepartmentList but adding a NetworkID filter.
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
    ''' NetworkID sits at Order 2 between ProductTypeID and strDealerCode, so the dealer code is
    ''' fourth in this message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.ProductCategoryID = ProductCategoryID
        Me.ProductTypeID = ProductTypeID
        Me.NetworkID = NetworkID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply class ending in 1 for the category listing, with the spaced wrapper name Product Category
''' List By ProductTypeResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Product Category List By ProductTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductCategoryListByProductType1
    
    ''' <summary>
    ''' As in ProductDepartmentList1, the element name comes from the XmlElement text with spaces,
    ''' so renaming the field does not change the wire name but editing the attribute text does.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Product Category List By ProductTypeResult")>  _
    Public ProductCategoryListByProductTypeResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ProductCategoryListByProductTypeResult As System.Data.DataSet)
        MyBase.New
        Me.ProductCategoryListByProductTypeResult = ProductCategoryListByProductTypeResult
    End Sub
End Class

''' <summary>
''' Request that uploads a mail-merge document as raw bytes together with its name, description,
''' length and three Integer classifiers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMailMergeDocument", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveMailMergeDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sTemplateName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sDescription As String
    
    ''' <summary>
    ''' Sent as base64 text like the address import data, so the message grows by about a third over
    ''' the raw size; a 3,000-byte document becomes 4,000 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public bDocument() As Byte
    
    ''' <summary>
    ''' Stored and sent exactly as passed; nothing in this class compares it with the length of
    ''' bDocument, so callers set the two together.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iDocLength As Integer
    
    ''' <summary>
    ''' Three Integer classifiers at Order 4, 5 and 6, each sent as 0 when left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public intMailMergeTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public intChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public intCustomerTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eight parameters in Order sequence; the three String fields and the four Integers can be
    ''' swapped among themselves without a compile error, so positional calls must follow the Order
    ''' numbering exactly.
    ''' </summary>
    Public Sub New(ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal intChannelID As Integer, ByVal intCustomerTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.sTemplateName = sTemplateName
        Me.sDescription = sDescription
        Me.bDocument = bDocument
        Me.iDocLength = iDocLength
        Me.intMailMergeTypeID = intMailMergeTypeID
        Me.intChannelID = intChannelID
        Me.intCustomerTypeID = intCustomerTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for the document save, holding one Integer result under the SaveMailMergeDocumentResponse
''' wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMailMergeDocumentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveMailMergeDocumentResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaveMailMergeDocumentResult As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveMailMergeDocumentResult As Integer)
        MyBase.New
        Me.SaveMailMergeDocumentResult = SaveMailMergeDocumentResult
    End Sub
End Class

''' <summary>
''' Template fetch request, which like CalculateSaleOrderStaffCommissionRequest lacks the
''' EditorBrowsable Advanced attribute. It sends a template id and a byte array in the request body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetTemplateDocument", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GetTemplateDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iTemplateId As Integer
    
    ''' <summary>
    ''' Carried as base64 text at Order 1, between the template id and the dealer code; a Nothing
    ''' array and an empty array serialize differently, so callers choose deliberately.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public biteArray() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the three arguments in Order sequence, with the byte array kept by reference until
    ''' the message is serialized.
    ''' </summary>
    Public Sub New(ByVal iTemplateId As Integer, ByVal biteArray() As Byte, ByVal strDealerCode As String)
        MyBase.New
        Me.iTemplateId = iTemplateId
        Me.biteArray = biteArray
        Me.strDealerCode = strDealerCode
    End Sub
End Class
