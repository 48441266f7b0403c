' Defines the request and response message shapes for a family of sale order search operations on
' a SOAP service, for the WCF client stack. Each request class is paired with the class right
' after it. The request's public fields become ordered elements inside one wrapper element, and
' the response wraps one result: either a DataSet or a byte array carried as base64 text. A caller
' fills a request field by field after the empty constructor, or all at once through the full
' constructor, whose parameters follow the Order values. The caller then reads the single result
' field of the matching response. The classes share no state, and each message object stands
' alone.
Option Strict On
Option Explicit On



''' <summary>
''' Request message for the retail search with a note. IsWrapped puts all twelve fields inside one
''' element named by WrapperName, in the given namespace. The service matches on that element name
''' and namespace, so changing either breaks the call, while renaming the class does not.
''' EditorBrowsable Advanced hides the type from default IntelliSense lists, and DebuggerStepThrough
''' makes the debugger step over its constructors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNote", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerRetailWithNote
    
    ''' <summary>
    ''' Order fixes the position of this element inside the wrapper, and the element name defaults
    ''' to the field name. Renaming a field therefore changes what goes on the wire, even when its
    ''' Order stays the same.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public OrderStatusID As Integer
    
    ''' <summary>
    ''' Date is a value type, so an unset StartDate is sent as Date.MinValue rather than left out.
    ''' Nothing in this class checks that StartDate comes before EndDate.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public StartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public EndDate As Date
    
    ''' <summary>
    ''' A String field may hold Nothing. Unlike the Integer, Boolean and Date fields, it has no
    ''' value-type default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ChannelID As Integer
    
    ''' <summary>
    ''' Sent at position 8 between ChannelID and Note. If it is left unset after the empty
    ''' constructor, it goes out as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public bAllTypes As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' Last element of the wrapper. The Order values here run from 0 to 11 without gaps, one per
    ''' field, so a new field needs its own number and the fields after it must be renumbered to
    ''' keep the sequence.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its type default: Integers 0, the Boolean False, both Dates
    ''' Date.MinValue, and the three Strings Nothing. The caller then sets only the fields it needs
    ''' before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters come in the same sequence as the Order values. CustomerID, SiteID and
    ''' OrderStatusID are three Integers in a row, so passing them in the wrong order still compiles
    ''' and silently sends, for example, a site ID in the customer slot.
    ''' </summary>
    Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String)
        MyBase.New
        ' Me is required because each parameter shadows the field of the same name. Without it,
        ' the line would assign the parameter to itself and leave the field at its default.
        Me.CustomerID = CustomerID
        Me.SiteID = SiteID
        Me.OrderStatusID = OrderStatusID
        Me.StartDate = StartDate
        Me.EndDate = EndDate
        Me.ProductCode = ProductCode
        Me.EmployeeID = EmployeeID
        Me.ChannelID = ChannelID
        Me.bAllTypes = bAllTypes
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for the retail with-note search. It is linked to its request by the Response wrapper
''' name, not by the class name with its trailing 1. Its only body member is the result DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNoteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerRetailWithNote1
    
    ''' <summary>
    ''' The single body element at position 0 of the response wrapper. The caller reads the search
    ''' outcome from this DataSet after the call returns.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderSearchForCustomerRetailWithNoteResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference it is given. Changes made to that DataSet through another
    ''' reference show up through this field as well.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForCustomerRetailWithNoteResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderSearchForCustomerRetailWithNoteResult = SaleOrderSearchForCustomerRetailWithNoteResult
    End Sub
End Class

''' <summary>
''' Request for the retail search with notes. It carries the same fields as the with-note request,
''' plus bShowAll inserted at position 11. That insertion pushes strDealerCode from 11 to 12, so
''' this wrapper holds thirteen elements numbered 0 through 12.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNotes", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerRetailWithNotes
    
    ''' <summary>
    ''' Positions 0 through 10 match the with-note retail request one for one, so the same values
    ''' can be copied across field by field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public OrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public StartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public EndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public bAllTypes As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' The only field not in the with-note retail request. Sent as False when left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' Position 12 here against 11 in the with-note request. The element name is the same, but it
    ''' sits one slot later in the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Sets every field to its type default, as in the other requests. Both Booleans start as
    ''' False.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirteen positional parameters. bAllTypes and bShowAll are both Boolean but not adjacent,
    ''' with Note and LoginUser between them. A call written for the twelve-argument with-note
    ''' constructor will not compile against this one until the extra bShowAll argument is placed
    ''' before strDealerCode.
    ''' </summary>
    Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal strDealerCode As String)
        MyBase.New
        ' Each field is copied with Me, because the parameters share the field names.
        Me.CustomerID = CustomerID
        Me.SiteID = SiteID
        Me.OrderStatusID = OrderStatusID
        Me.StartDate = StartDate
        Me.EndDate = EndDate
        Me.ProductCode = ProductCode
        Me.EmployeeID = EmployeeID
        Me.ChannelID = ChannelID
        Me.bAllTypes = bAllTypes
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.bShowAll = bShowAll
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for the retail with-notes search. Its single DataSet result sits inside the Response
''' wrapper element named by WrapperName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNotesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerRetailWithNotes1
    
    ''' <summary>
    ''' The only element in the response wrapper. The caller reads the returned tables from here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderSearchForCustomerRetailWithNotesResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the reference it is passed, with no copy of the DataSet made.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForCustomerRetailWithNotesResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderSearchForCustomerRetailWithNotesResult = SaleOrderSearchForCustomerRetailWithNotesResult
    End Sub
End Class

''' <summary>
''' Request for the non-retail with-note search. It has no bAllTypes field, so Note moves up to
''' position 8 and the wrapper holds eleven elements numbered 0 through 10. The wrapper name has no
''' Request suffix even though the class name does.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerWithNote", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerWithNoteRequest
    
    ''' <summary>
    ''' Positions 0 through 7 line up with the retail requests, from CustomerID through ChannelID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public OrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public StartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public EndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ChannelID As Integer
    
    ''' <summary>
    ''' Position 8 here, against 9 in the retail requests, because this contract has no bAllTypes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public Note As String
    
    ''' <summary>
    ''' Integer sent at position 9. It goes out as 0 if the empty constructor was used and the field
    ''' was never set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public LoginUser As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves all eleven fields at their defaults, so Dates go out as Date.MinValue unless
    ''' assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eleven parameters in wire order. This contract has no Boolean, so all positional risk comes
    ''' from the five Integers and three Strings. For example, swapping EmployeeID and ChannelID
    ''' still compiles.
    ''' </summary>
    Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String)
        MyBase.New
        ' Each assignment uses Me, because the parameter names shadow the fields.
        Me.CustomerID = CustomerID
        Me.SiteID = SiteID
        Me.OrderStatusID = OrderStatusID
        Me.StartDate = StartDate
        Me.EndDate = EndDate
        Me.ProductCode = ProductCode
        Me.EmployeeID = EmployeeID
        Me.ChannelID = ChannelID
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for the non-retail with-note search. Its single DataSet body member sits inside the
''' Response wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerWithNoteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerWithNoteResponse
    
    ''' <summary>
    ''' The single result element at position 0. It holds whatever DataSet the service returned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderSearchForCustomerWithNoteResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference directly.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForCustomerWithNoteResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderSearchForCustomerWithNoteResult = SaleOrderSearchForCustomerWithNoteResult
    End Sub
End Class

''' <summary>
''' Request for the non-retail with-notes search. It extends the with-note request with bShowAll at
''' 10 and bSaleSearchCall at 11, which moves strDealerCode to 12. That makes thirteen elements in
''' the wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerWithNotes", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerWithNotesRequest
    
    ''' <summary>
    ''' Positions 0 through 9 match the non-retail with-note request, from CustomerID through
    ''' LoginUser.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public OrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public StartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public EndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' First of two Booleans added to this contract, sent at position 10. It is False by default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' Second added Boolean, sent at position 11, just before strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public bSaleSearchCall As Boolean
    
    ''' <summary>
    ''' Last element at position 12. Its slot shifted by two compared with the with-note request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' All thirteen fields start at their type defaults, so both added Booleans start as False.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' bShowAll and bSaleSearchCall are adjacent Boolean parameters. Passing them in the wrong
    ''' order compiles without warning and sends each flag in the other's slot.
    ''' </summary>
    Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String)
        MyBase.New
        ' Assignments run in declaration order and use Me to reach the shadowed fields.
        Me.CustomerID = CustomerID
        Me.SiteID = SiteID
        Me.OrderStatusID = OrderStatusID
        Me.StartDate = StartDate
        Me.EndDate = EndDate
        Me.ProductCode = ProductCode
        Me.EmployeeID = EmployeeID
        Me.ChannelID = ChannelID
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.bShowAll = bShowAll
        Me.bSaleSearchCall = bSaleSearchCall
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for the non-retail with-notes search. It carries a single DataSet inside the Response
''' wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerWithNotesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForCustomerWithNotesResponse
    
    ''' <summary>
    ''' The single result element. It is read after the call completes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderSearchForCustomerWithNotesResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's DataSet reference.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchForCustomerWithNotesResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderSearchForCustomerWithNotesResult = SaleOrderSearchForCustomerWithNotesResult
    End Sub
End Class

''' <summary>
''' Request for the channel search whose result comes back as bytes rather than a DataSet. It uses
''' its own field set with prefixed names: eighteen elements numbered 0 through 17 inside the
''' wrapper named by WrapperName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentWithNote", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNoteRequest
    
    ''' <summary>
    ''' The first two positions hold the two reference strings, ahead of the site and status
    ''' Integers.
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
    ''' Both Dates are value types, so an unset start or end date is sent as Date.MinValue. No
    ''' ordering between them is checked here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dtStartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public dtEndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sProductCode As String
    
    ''' <summary>
    ''' sPostCode and sCustomerName are adjacent Strings at positions 7 and 8, so their element
    ''' names matter more than their order when the service reads them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sPostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCustomerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iEmployeeID As Integer
    
    ''' <summary>
    ''' String field at position 10, sitting between two Integers, iEmployeeID and ChannelID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public Mobile As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public CustomerCode As String
    
    ''' <summary>
    ''' The element name on the wire is this field name exactly as spelled. Renaming the field would
    ''' change the element the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public CustomerOrderReferenece As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Boolean at position 15, sent as False unless set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public isSaleFulFillment As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public Note As String
    
    ''' <summary>
    ''' Last element at position 17. It is an Integer, so it defaults to 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' Leaves all eighteen fields at their defaults. The eight String fields stay Nothing until
    ''' assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eighteen positional parameters with long runs of the same type: sProductCode, sPostCode and
    ''' sCustomerName, then CustomerCode, CustomerOrderReferenece and strDealerCode. Swapping any
    ''' two of these still compiles, so named arguments make calls easier to check.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer)
        MyBase.New
        ' Each field is set through Me, because every parameter shares its field's name.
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
        Me.ChannelID = ChannelID
        Me.CustomerCode = CustomerCode
        Me.CustomerOrderReferenece = CustomerOrderReferenece
        Me.strDealerCode = strDealerCode
        Me.isSaleFulFillment = isSaleFulFillment
        Me.Note = Note
        Me.LoginUser = LoginUser
    End Sub
End Class

''' <summary>
''' Response for the byte-result channel search with a note. Its single result is a Byte array
''' rather than a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResponse
    
    ''' <summary>
    ''' Asks XML serialization to write the byte array as base64Binary text. On the wire the bytes
    ''' appear as one base64 string inside the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult() As Byte
    
    ''' <summary>
    ''' Leaves the result array as Nothing until it is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the same array reference the caller passes. Later changes to that array's contents
    ''' show through this field.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult = SaleOrderSearchChannelByteforSaleFulFillmentWithNoteResult
    End Sub
End Class

''' <summary>
''' Request for the byte-result channel search with notes. Positions 0 through 17 match the
''' with-note version exactly. Four new fields are appended after LoginUser, at positions 18 through
''' 21, instead of being inserted earlier, so none of the shared fields change position.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentWithNotes", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNotesRequest
    
    ''' <summary>
    ''' Shares name and position with the with-note channel request, as do all fields up to
    ''' LoginUser at 17.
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
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public CustomerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public CustomerOrderReferenece As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public isSaleFulFillment As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public Note As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public LoginUser As Integer
    
    ''' <summary>
    ''' First appended field, at position 18. It is False by default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' Boolean at position 19, next to bShowAll. Both are False unless set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public bSaleSearchCall As Boolean
    
    ''' <summary>
    ''' Integer at position 20. It goes out as 0 if never assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public SupplierRespondStatus As Integer
    
    ''' <summary>
    ''' Final element, at position 21. With it, the wrapper carries twenty-two elements numbered 0
    ''' through 21.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public bStartWith As Boolean
    
    ''' <summary>
    ''' All twenty-two fields start at their type defaults: four Booleans False, six Integers 0, two
    ''' Dates Date.MinValue, and ten Strings Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twenty-two positional parameters. The first eighteen match the with-note constructor, so an
    ''' existing call can be extended by appending bShowAll, bSaleSearchCall, SupplierRespondStatus
    ''' and bStartWith at the end. The adjacent Booleans bShowAll and bSaleSearchCall can still be
    ''' swapped without a compile error.
    ''' </summary>
    Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal SupplierRespondStatus As Integer, ByVal bStartWith As Boolean)
        MyBase.New
        ' Each field is assigned with Me, because the parameters shadow the field names.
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
        Me.ChannelID = ChannelID
        Me.CustomerCode = CustomerCode
        Me.CustomerOrderReferenece = CustomerOrderReferenece
        Me.strDealerCode = strDealerCode
        Me.isSaleFulFillment = isSaleFulFillment
        Me.Note = Note
        Me.LoginUser = LoginUser
        Me.bShowAll = bShowAll
        Me.bSaleSearchCall = bSaleSearchCall
        Me.SupplierRespondStatus = SupplierRespondStatus
        Me.bStartWith = bStartWith
    End Sub
End Class

''' <summary>
''' Response for the byte-result channel search with notes. The layout matches the with-note byte
''' response apart from the wrapper name and the field name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResponse
    
    ''' <summary>
    ''' The base64Binary data type makes the byte array travel as base64 text inside its element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResult() As Byte
    
    ''' <summary>
    ''' The result array stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference rather than a separate copy.
    ''' </summary>
    Public Sub New(ByVal SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResult() As Byte)
        MyBase.New
        Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResult = SaleOrderSearchChannelByteforSaleFulFillmentWithNotesResult
    End Sub
End Class
