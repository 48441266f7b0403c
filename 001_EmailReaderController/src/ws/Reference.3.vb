' Defines the wrapped WCF message contracts a client uses to call a remote service's task,
' campaign and lead-import operations, with one request class and one response class per
' operation. A caller fills a request through its full constructor, or field by field after the
' empty one. The request is serialized with its body members written in Order sequence inside a
' wrapper element named for the operation. The matching response class, whose wrapper name adds a
' Response suffix, is read back from the reply. The classes share no state and contain nothing but
' fields and constructors that assign them. Every request ends with strDealerCode, and
' bUnallocated, intRecordCount and iErrorCount appear in both halves of their pairs, so a value
' for them also comes back in the reply.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Request for the TaskList01 operation. Because IsWrapped is True, the three body members are
    ''' written as child elements of one TaskList01 element in the service namespace, so the service
    ''' can match the message to its operation only if WrapperName and WrapperNamespace agree with
    ''' what it expects. DebuggerStepThrough makes the debugger step over these constructors, and
    ''' EditorBrowsable Advanced lets IntelliSense hide the type from its member lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskList01
        
        ''' <summary>
        ''' Order fixes each element's position inside the wrapper: AudienceID is written first (0),
        ''' then Status (1), then strDealerCode (2). Renaming a field or changing an Order value
        ''' changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public AudienceID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Status As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Lets a caller create an empty message and set fields one by one. Until they are set,
        ''' both integers stay 0 and strDealerCode stays Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name. The Me. prefix is required
        ''' because the parameters shadow the fields; without it, each line would assign a parameter
        ''' to itself and leave the field at its default.
        ''' </summary>
        Public Sub New(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.AudienceID = AudienceID
            Me.Status = Status
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to TaskList01, read from a wrapper named TaskList01Response. The element name on the
    ''' wire comes only from this attribute, so the class name TaskList011 can change without
    ''' affecting the XML, but the WrapperName cannot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskList011
        
        ''' <summary>
        ''' The whole result is one DataSet whose tables and columns are set by the service reply,
        ''' not by this class. It is Nothing until a reply is deserialized into it or the
        ''' one-argument constructor supplies one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public TaskList01Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference it is given, so this response and the caller share the same DataSet
        ''' instance, and changes made through either are visible to both.
        ''' </summary>
        Public Sub New(ByVal TaskList01Result As System.Data.DataSet)
            MyBase.New
            Me.TaskList01Result = TaskList01Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for TaskList02. Its body is the TaskList01 body with a DateFrom and DateTo pair
    ''' inserted at Orders 2 and 3, which pushes strDealerCode to Order 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskList02
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public AudienceID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Status As Integer
        
        ''' <summary>
        ''' Date is a value type, so a DateFrom or DateTo left unset after the empty constructor is
        ''' sent as Date.MinValue (midnight, 1 January 0001) rather than being left out of the
        ''' message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 through 4, so a positional call reads in the same sequence
        ''' as the XML body. Two Integers and two Dates sit side by side, so swapped arguments of
        ''' the same type still compile.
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
    ''' Reply to TaskList02. It has the same single-DataSet shape as TaskList011, but its wrapper is
    ''' TaskList02Response and its member is TaskList02Result, so neither reply can be read with the
    ''' other's class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskList021
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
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
    ''' Request for TaskUpdate01. Here Status is Order 0 and TaskID is Order 1, and the constructor
    ''' takes them in that order: New TaskUpdate01(2, 17, code) sets Status to 2 and TaskID to 17.
    ''' Swapping the two numbers still compiles, because both are Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskUpdate01
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Status As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public TaskID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Status As Integer, ByVal TaskID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.Status = Status
            Me.TaskID = TaskID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to TaskUpdate01, carrying a single Integer in TaskUpdate01Result. The field is 0 after
    ''' the empty constructor, so reading it before a reply fills it gives 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskUpdate011
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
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
    ''' Request for TaskUpdate02. It adds CallID and AssignedEmployeeID after TaskID, and all four
    ''' leading parameters are Integer, so their positions in a call are not checked by type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskUpdate02
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Status As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public TaskID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public CallID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public AssignedEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Worked call: New TaskUpdate02(1, 40, 7, 12, code) gives Status 1, TaskID 40, CallID 7
        ''' and AssignedEmployeeID 12, written at Orders 0 to 3, with the dealer code at Order 4.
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
    ''' Reply to TaskUpdate02, with one Integer result under the TaskUpdate02Response wrapper. It
    ''' has the same shape as TaskUpdate011, but the member is named TaskUpdate02Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskUpdate021
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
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
    ''' Request for TaskUpdate03. Alongside Status and TaskID it sends a single RemindLater date,
    ''' where TaskUpdate02 sends CallID and AssignedEmployeeID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskUpdate03
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Status As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public TaskID As Integer
        
        ''' <summary>
        ''' As with the TaskList02 dates, RemindLater cannot be Nothing. A message built with the
        ''' empty constructor and never given a date sends Date.MinValue here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public RemindLater As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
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
    ''' Reply to TaskUpdate03, holding one Integer in TaskUpdate03Result inside a
    ''' TaskUpdate03Response wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TaskUpdate03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TaskUpdate031
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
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
    ''' Request for CampaignLookUpList. It has no EditorBrowsable attribute, so IntelliSense lists
    ''' it normally, and the class name ends in Request while the wrapper element is still
    ''' CampaignLookUpList. Its seventeen body members match CampaignProspectListRequest in type and
    ''' order, but the first is named CampaignID here and intCampaignId there, so the two messages
    ''' differ on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignLookUpList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class CampaignLookUpListRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public CampaignID As Integer

        ''' <summary>
        ''' Every Integer and Boolean member in this class is a value type, so one left unset goes
        ''' out as 0 or False; only the two String members can be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public intProspectTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public intCallListAllocationDetailId As Integer

        ''' <summary>
        ''' strFreeTextSearch and strCampaignProspectIdList are passed through as plain strings.
        ''' Nothing in this class parses or checks their contents, so their format is whatever the
        ''' service accepts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public strFreeTextSearch As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public strCampaignProspectIdList As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public intCampaignProspectStatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public intAgeOver As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)> _
        Public intTopRowCount As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)> _
        Public bToday As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)> _
        Public bUseOwner As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)> _
        Public OwnerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)> _
        Public bProcessed As Boolean

        ''' <summary>
        ''' bUnallocated and intRecordCount are sent from here and also come back as members of
        ''' CampaignLookUpListResponse. The reply's values land in that response object, not in this
        ''' request, so a caller has to read them from the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)> _
        Public bUnallocated As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)> _
        Public intRecordCount As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)> _
        Public intSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)> _
        Public bDisplayOtherCampaigns As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Positional constructor whose seventeen parameters follow Order 0 to 16. Integers and
        ''' Booleans are interleaved: bToday (8) and bUseOwner (9) sit between intTopRowCount (7)
        ''' and OwnerID (10). Named arguments such as bUseOwner:=True make a call easier to read and
        ''' to check.
        ''' </summary>
        Public Sub New(ByVal CampaignID As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String)
            MyBase.New()
            Me.CampaignID = CampaignID
            Me.intProspectTypeID = intProspectTypeID
            Me.intCallListAllocationDetailId = intCallListAllocationDetailId
            Me.strFreeTextSearch = strFreeTextSearch
            Me.strCampaignProspectIdList = strCampaignProspectIdList
            Me.intCampaignProspectStatusID = intCampaignProspectStatusID
            Me.intAgeOver = intAgeOver
            Me.intTopRowCount = intTopRowCount
            Me.bToday = bToday
            Me.bUseOwner = bUseOwner
            Me.OwnerID = OwnerID
            Me.bProcessed = bProcessed
            Me.bUnallocated = bUnallocated
            Me.intRecordCount = intRecordCount
            Me.intSiteID = intSiteID
            Me.bDisplayOtherCampaigns = bDisplayOtherCampaigns
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CampaignLookUpList: the result as a byte array at Order 0, followed by the
    ''' bUnallocated and intRecordCount values at Orders 1 and 2. This class gives no layout for the
    ''' bytes, so turning them into rows is up to the code that receives them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignLookUpListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class CampaignLookUpListResponse

        ''' <summary>
        ''' XmlElementAttribute with DataType base64Binary writes the byte array as base64 text when
        ''' XmlSerializer handles the message. Every 3 bytes become 4 characters, so a 300-byte
        ''' result travels as 400 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public CampaignLookUpListResult() As Byte

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public bUnallocated As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public intRecordCount As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the array reference it is given without copying it, so later changes the caller
        ''' makes to that array show through CampaignLookUpListResult.
        ''' </summary>
        Public Sub New(ByVal CampaignLookUpListResult() As Byte, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer)
            MyBase.New()
            Me.CampaignLookUpListResult = CampaignLookUpListResult
            Me.bUnallocated = bUnallocated
            Me.intRecordCount = intRecordCount
        End Sub
    End Class

    ''' <summary>
    ''' Request for CampaignProspectListSave. It sends a whole DataSet in dsSource, together with
    ''' iErrorCount and the dealer code, where the lead-import save below sends raw bytes instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectListSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class CampaignProspectListSaveRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public dsSource As System.Data.DataSet

        ''' <summary>
        ''' iErrorCount is in this request at Order 1 and again in CampaignProspectListSaveResponse
        ''' at Order 1, so the count the service returns is read from the response object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iErrorCount As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' dsSource keeps the caller's DataSet reference, so changing that DataSet after
        ''' construction and before the call changes what is sent.
        ''' </summary>
        Public Sub New(ByVal dsSource As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.dsSource = dsSource
            Me.iErrorCount = iErrorCount
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CampaignProspectListSave: a Boolean result at Order 0 and the returned iErrorCount
    ''' at Order 1. After the empty constructor they are False and 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectListSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class CampaignProspectListSaveResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public CampaignProspectListSaveResult As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iErrorCount As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal CampaignProspectListSaveResult As Boolean, ByVal iErrorCount As Integer)
            MyBase.New()
            Me.CampaignProspectListSaveResult = CampaignProspectListSaveResult
            Me.iErrorCount = iErrorCount
        End Sub
    End Class

    ''' <summary>
    ''' Request for CampaignProspectList. Member for member it matches CampaignLookUpListRequest
    ''' apart from the first name, intCampaignId. The two types are unrelated classes, so moving
    ''' values from one to the other means copying each field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class CampaignProspectListRequest

        ''' <summary>
        ''' This member's element name is intCampaignId, not CampaignID as in the lookup request,
        ''' and it stays at Order 0 so it is still written first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public intCampaignId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public intProspectTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public intCallListAllocationDetailId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public strFreeTextSearch As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public strCampaignProspectIdList As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public intCampaignProspectStatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public intAgeOver As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)> _
        Public intTopRowCount As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)> _
        Public bToday As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)> _
        Public bUseOwner As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)> _
        Public OwnerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)> _
        Public bProcessed As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)> _
        Public bUnallocated As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)> _
        Public intRecordCount As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)> _
        Public intSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)> _
        Public bDisplayOtherCampaigns As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Same seventeen-argument layout as the CampaignLookUpListRequest constructor, so a call
        ''' written for one can be pointed at the other by changing only the type name.
        ''' </summary>
        Public Sub New(ByVal intCampaignId As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String)
            MyBase.New()
            Me.intCampaignId = intCampaignId
            Me.intProspectTypeID = intProspectTypeID
            Me.intCallListAllocationDetailId = intCallListAllocationDetailId
            Me.strFreeTextSearch = strFreeTextSearch
            Me.strCampaignProspectIdList = strCampaignProspectIdList
            Me.intCampaignProspectStatusID = intCampaignProspectStatusID
            Me.intAgeOver = intAgeOver
            Me.intTopRowCount = intTopRowCount
            Me.bToday = bToday
            Me.bUseOwner = bUseOwner
            Me.OwnerID = OwnerID
            Me.bProcessed = bProcessed
            Me.bUnallocated = bUnallocated
            Me.intRecordCount = intRecordCount
            Me.intSiteID = intSiteID
            Me.bDisplayOtherCampaigns = bDisplayOtherCampaigns
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CampaignProspectList. It has the same three-member shape as
    ''' CampaignLookUpListResponse: base64 bytes at Order 0, then bUnallocated and intRecordCount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class CampaignProspectListResponse

        ''' <summary>
        ''' Also written as base64 text by XmlSerializer, so the reply's size grows by about a third
        ''' over the raw byte count.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public CampaignProspectListResult() As Byte

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public bUnallocated As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public intRecordCount As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal CampaignProspectListResult() As Byte, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer)
            MyBase.New()
            Me.CampaignProspectListResult = CampaignProspectListResult
            Me.bUnallocated = bUnallocated
            Me.intRecordCount = intRecordCount
        End Sub
    End Class

    ''' <summary>
    ''' Request for LeadImportList, carrying only a LeadImportId and the dealer code at Orders 0 and
    ''' 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class LeadImportListRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public LeadImportId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal LeadImportId As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.LeadImportId = LeadImportId
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to LeadImportList, with a single base64-encoded byte array and no count or flag
    ''' members beside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class LeadImportListResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public LeadImportListResult() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal LeadImportListResult() As Byte)
            MyBase.New()
            Me.LeadImportListResult = LeadImportListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for LeadImportDetailList. Its body is the same as LeadImportListRequest, so only the
    ''' wrapper name LeadImportDetailList tells the service which operation is meant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class LeadImportDetailListRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public LeadImportId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal LeadImportId As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.LeadImportId = LeadImportId
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to LeadImportDetailList, returning one byte array under the
    ''' LeadImportDetailListResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class LeadImportDetailListResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public LeadImportDetailListResult() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal LeadImportDetailListResult() As Byte)
            MyBase.New()
            Me.LeadImportDetailListResult = LeadImportDetailListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for LeadImportDetailSave. The data to save goes as base64-encoded bytes in
    ''' arrSource, unlike CampaignProspectListSave, which sends a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class LeadImportDetailSaveRequest

        ''' <summary>
        ''' arrSource is Nothing after the empty constructor. Like the other byte members, it is
        ''' marked base64Binary so XmlSerializer writes it as text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public arrSource() As Byte

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arrSource() As Byte, ByVal strDealerCode As String)
            MyBase.New()
            Me.arrSource = arrSource
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to LeadImportDetailSave. Its result is again a byte array rather than a Boolean or
    ''' count, so what the bytes hold is left to the receiving code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class LeadImportDetailSaveResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public LeadImportDetailSaveResult() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Keeps the given array reference as the result, so the caller and this response share one
        ''' array.
        ''' </summary>
        Public Sub New(ByVal LeadImportDetailSaveResult() As Byte)
            MyBase.New()
            Me.LeadImportDetailSaveResult = LeadImportDetailSaveResult
        End Sub
    End Class

End Namespace
