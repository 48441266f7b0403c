' Defines the wrapped SOAP message contracts that carry each web service operation's arguments out
' and its single result back. Each request class has public fields that become body elements, plus
' an authentication header for the two connection searches. Each response class holds one returned
' value: a DataSet, a Boolean or a byte array. Callers fill a request either through the
' all-fields constructor or by setting fields after the parameterless one. WCF then writes the
' fields inside a wrapper element named by WrapperName and reads the reply into the class whose
' WrapperName ends in Response. No class shares state or checks input; the Order values and
' namespaces alone fix the XML layout the service must match.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Request for the ConnectionSearchForConnectAfterDispatchComplete operation. IsWrapped True
    ''' means the six body fields go out as children of one element with that name, not as separate
    ''' body parts. DebuggerStepThrough makes the debugger skip its constructors. EditorBrowsable
    ''' Advanced hides the type from default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectAfterDispatchComplete", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class ConnectionSearchForConnectAfterDispatchCompleteRequest

        ''' <summary>
        ''' MessageHeader puts this object in the SOAP header, not inside the wrapper, so the
        ''' service reads it apart from the operation arguments. It stays Nothing after the
        ''' parameterless constructor until a caller assigns it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")> _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' Order 0 makes DespatchID the first child of the wrapper. Renumbering any Order here
        ''' changes the element sequence the service receives, so these values must stay in step
        ''' with the service's own definition.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public DespatchID As Integer

        ''' <summary>
        ''' Integer body members always hold a number, so a request built without setting this field
        ''' carries 0 rather than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public ConnectionStatusID As Integer

        ''' <summary>
        ''' Boolean members start False. A caller that never sets AllConnection therefore sends
        ''' False, not an absent value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public AllConnection As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public SiteID As Integer

        ''' <summary>
        ''' The element name is taken from the field name exactly as spelled. Renaming the field in
        ''' VB would rename the element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public LogedInEmployeeID As Integer

        ''' <summary>
        ''' DealerCode is the only reference-typed body field in this class. It holds whatever
        ''' string the caller passes, Nothing included, with no trimming or checks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public DealerCode As String

        ''' <summary>
        ''' Leaves every field at its type default (0, False, Nothing). A caller using this
        ''' constructor must set each field it needs before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Copies each argument into the field of the same name, in declaration order. Me. is
        ''' required because every parameter shadows its field. Nothing is validated: passing
        ''' DespatchID 0 and SiteID 0 sends exactly 0 and 0.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal DespatchID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String)
            MyBase.New()
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.DespatchID = DespatchID
            Me.ConnectionStatusID = ConnectionStatusID
            Me.AllConnection = AllConnection
            Me.SiteID = SiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.DealerCode = DealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply to ConnectionSearchForConnectAfterDispatchComplete. The Response suffix on WrapperName
    ''' pairs the reply element with this class. The one body member is a DataSet, so the table
    ''' layout comes from the service and is not described here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectAfterDispatchCompleteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class ConnectionSearchForConnectAfterDispatchCompleteResponse

        ''' <summary>
        ''' The whole result set arrives in this single field. Callers should check for Nothing and
        ''' for zero tables before reading rows, since this class ensures neither.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public ConnectionSearchForConnectAfterDispatchCompleteResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the DataSet reference itself. This object and the caller share one DataSet, so
        ''' changes made through either are seen by both.
        ''' </summary>
        Public Sub New(ByVal ConnectionSearchForConnectAfterDispatchCompleteResult As System.Data.DataSet)
            MyBase.New()
            Me.ConnectionSearchForConnectAfterDispatchCompleteResult = ConnectionSearchForConnectAfterDispatchCompleteResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request for ConnectionSearchForConnectWhenDispatching. It has the same header and five of
    ''' the same body fields as the after-dispatch request, but its first body field is SaleOrderID.
    ''' The two classes are therefore not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectWhenDispatching", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class ConnectionSearchForConnectWhenDispatchingRequest

        ''' <summary>
        ''' The same authentication type travels in the header here as in the after-dispatch
        ''' request. The two classes still do not share an instance unless a caller passes the same
        ''' object to both.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")> _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' SaleOrderID takes Order 0, the slot DespatchID holds in the after-dispatch request. An
        ''' ID placed in the wrong class would go out under the wrong element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public SaleOrderID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public ConnectionStatusID As Integer

        ''' <summary>
        ''' Combined with ConnectionStatusID at Order 1, this flag is sent on every call. When unset
        ''' it is False, and the service receives that as a real value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public AllConnection As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public LogedInEmployeeID As Integer

        ''' <summary>
        ''' DealerCode closes the body at Order 5, matching its position in the after-dispatch
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public DealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns all seven values unchanged, the header object included. Calling with
        ''' cCalritroAuthentication Nothing still builds a complete request object.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal SaleOrderID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String)
            MyBase.New()
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.SaleOrderID = SaleOrderID
            Me.ConnectionStatusID = ConnectionStatusID
            Me.AllConnection = AllConnection
            Me.SiteID = SiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.DealerCode = DealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply to ConnectionSearchForConnectWhenDispatching. It is matched by its Response-suffixed
    ''' wrapper name and carries a DataSet just like the after-dispatch reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionSearchForConnectWhenDispatchingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class ConnectionSearchForConnectWhenDispatchingResponse

        ''' <summary>
        ''' The result field name repeats the operation name plus Result. That name is the element
        ''' the reply must contain for this field to be filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public ConnectionSearchForConnectWhenDispatchingResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Keeps the passed DataSet reference without copying it.
        ''' </summary>
        Public Sub New(ByVal ConnectionSearchForConnectWhenDispatchingResult As System.Data.DataSet)
            MyBase.New()
            Me.ConnectionSearchForConnectWhenDispatchingResult = ConnectionSearchForConnectWhenDispatchingResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request whose class name matches its WrapperName, with no Request suffix. It has no header,
    ''' so only the three body fields are sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemWIthoutTrackableItemID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemWIthoutTrackableItemID

        ''' <summary>
        ''' The trackable number travels as text at Order 0. Leading zeros or spaces reach the
        ''' service as given because nothing here alters the string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public sTrackableNumber As String

        ''' <summary>
        ''' Format type ID at Order 1, sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iTrackableFormatTypeID As Integer

        ''' <summary>
        ''' The dealer code is last, at Order 2. In every trackable-item contract in this file the
        ''' dealer code takes the highest Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets the three fields in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.sTrackableNumber = sTrackableNumber
            Me.iTrackableFormatTypeID = iTrackableFormatTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Response paired with TrackableItemWIthoutTrackableItemID through the Response-suffixed
    ''' wrapper name. The trailing 1 in the class name only keeps it apart from the request class,
    ''' which already uses the operation name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemWIthoutTrackableItemIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemWIthoutTrackableItemID1

        ''' <summary>
        ''' A single Boolean result. After the parameterless constructor it is False until
        ''' deserialization or a caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public TrackableItemWIthoutTrackableItemIDResult As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the flag as passed.
        ''' </summary>
        Public Sub New(ByVal TrackableItemWIthoutTrackableItemIDResult As Boolean)
            MyBase.New()
            Me.TrackableItemWIthoutTrackableItemIDResult = TrackableItemWIthoutTrackableItemIDResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request with the same first two fields as TrackableItemWIthoutTrackableItemID plus
    ''' iTrackableItemID at Order 2. That pushes strDealerCode to Order 3, so the two layouts differ
    ''' on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListWIthTrackableItemID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListWIthTrackableItemID

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public sTrackableNumber As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iTrackableFormatTypeID As Integer

        ''' <summary>
        ''' Item ID inserted between the format type and the dealer code. A caller that leaves it
        ''' unset sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public iTrackableItemID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Copies four values in Order sequence: number, format type, item ID, dealer code.
        ''' </summary>
        Public Sub New(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.sTrackableNumber = sTrackableNumber
            Me.iTrackableFormatTypeID = iTrackableFormatTypeID
            Me.iTrackableItemID = iTrackableItemID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply for TrackableItemListWIthTrackableItemID. Despite the List in the name, its only
    ''' member is a Boolean, not a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListWIthTrackableItemIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListWIthTrackableItemID1

        ''' <summary>
        ''' True or False as set from the reply. It starts False after the parameterless
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public TrackableItemListWIthTrackableItemIDResult As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal TrackableItemListWIthTrackableItemIDResult As Boolean)
            MyBase.New()
            Me.TrackableItemListWIthTrackableItemIDResult = TrackableItemListWIthTrackableItemIDResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request for IsTrackableItemExist. Its first three fields mirror
    ''' TrackableItemListWIthTrackableItemID, then iItemStatusID is added at Order 3, pushing
    ''' strDealerCode to Order 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IsTrackableItemExist", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class IsTrackableItemExistRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public sTrackableNumber As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iTrackableFormatTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public iTrackableItemID As Integer

        ''' <summary>
        ''' Status ID sits at Order 3, ahead of the dealer code. Swapping these Order values would
        ''' reorder the elements the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public iItemStatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns five arguments in Order sequence. No field depends on another, so any
        ''' combination of values, zeros included, is accepted.
        ''' </summary>
        Public Sub New(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.sTrackableNumber = sTrackableNumber
            Me.iTrackableFormatTypeID = iTrackableFormatTypeID
            Me.iTrackableItemID = iTrackableItemID
            Me.iItemStatusID = iItemStatusID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply to IsTrackableItemExist, holding one Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IsTrackableItemExistResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class IsTrackableItemExistResponse

        ''' <summary>
        ''' False is both the default and a possible answer. A caller building this object locally
        ''' cannot tell the two apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public IsTrackableItemExistResult As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal IsTrackableItemExistResult As Boolean)
            MyBase.New()
            Me.IsTrackableItemExistResult = IsTrackableItemExistResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request for TrackableItemListBySaleOrder. It carries five Integer IDs in fixed order, then
    ''' the dealer code, with no header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrder", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListBySaleOrder

        ''' <summary>
        ''' Order 0 through 4 run SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID. The same
        ''' sequence opens the ForDespatch, WithTrackables and ForPOReservedSaleOrdersWithSaleID
        ''' requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public LocationID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public ProductID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public ItemStatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public SaleOrderID As Integer

        ''' <summary>
        ''' Dealer code at Order 5, after all five IDs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Fills all six fields. For example, passing SiteID 1 and 0 for every other ID sends
        ''' exactly those numbers.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.SiteID = SiteID
            Me.LocationID = LocationID
            Me.ProductID = ProductID
            Me.ItemStatusID = ItemStatusID
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply for TrackableItemListBySaleOrder, paired by the Response-suffixed wrapper name. Its
    ''' class name only adds 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListBySaleOrder1

        ''' <summary>
        ''' The returned rows arrive as one DataSet, or stay Nothing if the field is never filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public TrackableItemListBySaleOrderResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal TrackableItemListBySaleOrderResult As System.Data.DataSet)
            MyBase.New()
            Me.TrackableItemListBySaleOrderResult = TrackableItemListBySaleOrderResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request for TrackableItemListBySaleOrderForDespatch. It repeats the five-ID prefix of
    ''' TrackableItemListBySaleOrder, then adds TrackableItemId and sScanText before the dealer
    ''' code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderForDespatch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListBySaleOrderForDespatch

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public LocationID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public ProductID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public ItemStatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public SaleOrderID As Integer

        ''' <summary>
        ''' This element is spelled TrackableItemId. Other contracts here use iTrackableItemID, and
        ''' since XML names are case-sensitive the two are distinct elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public TrackableItemId As Integer

        ''' <summary>
        ''' Scan text at Order 6, sent unchanged as the caller supplies it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public sScanText As String

        ''' <summary>
        ''' Dealer code moves to Order 7 because of the two extra fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Copies eight arguments in Order sequence without checks.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String)
            MyBase.New()
            Me.SiteID = SiteID
            Me.LocationID = LocationID
            Me.ProductID = ProductID
            Me.ItemStatusID = ItemStatusID
            Me.SaleOrderID = SaleOrderID
            Me.TrackableItemId = TrackableItemId
            Me.sScanText = sScanText
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply for TrackableItemListBySaleOrderForDespatch, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderForDespatchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListBySaleOrderForDespatch1

        ''' <summary>
        ''' Any table layout is defined by the service. This class only passes the DataSet through.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public TrackableItemListBySaleOrderForDespatchResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal TrackableItemListBySaleOrderForDespatchResult As System.Data.DataSet)
            MyBase.New()
            Me.TrackableItemListBySaleOrderForDespatchResult = TrackableItemListBySaleOrderForDespatchResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request for TrackableItemListBySaleOrderWithTrackables. It has the same five-ID prefix and
    ''' adds the bWithTrackables flag at Order 5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderWithTrackables", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListBySaleOrderWithTrackables

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public LocationID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public ProductID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public ItemStatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public SaleOrderID As Integer

        ''' <summary>
        ''' The flag is sent on every call. If a caller never sets it, it goes out as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public bWithTrackables As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns seven values. The Boolean is placed between SaleOrderID and the dealer code to
        ''' match its Order.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal bWithTrackables As Boolean, ByVal strDealerCode As String)
            MyBase.New()
            Me.SiteID = SiteID
            Me.LocationID = LocationID
            Me.ProductID = ProductID
            Me.ItemStatusID = ItemStatusID
            Me.SaleOrderID = SaleOrderID
            Me.bWithTrackables = bWithTrackables
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply for TrackableItemListBySaleOrderWithTrackables, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderWithTrackablesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListBySaleOrderWithTrackables1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public TrackableItemListBySaleOrderWithTrackablesResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the DataSet reference as given.
        ''' </summary>
        Public Sub New(ByVal TrackableItemListBySaleOrderWithTrackablesResult As System.Data.DataSet)
            MyBase.New()
            Me.TrackableItemListBySaleOrderWithTrackablesResult = TrackableItemListBySaleOrderWithTrackablesResult
        End Sub
    End Class

    
    ''' <summary>
    ''' The smallest request in the file: two strings and no Integer fields, so nothing here
    ''' defaults to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListByFormat", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListByFormat

        ''' <summary>
        ''' Format number is passed as text at Order 0, unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public sTrackableFormatNumber As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets both strings. Either may be Nothing, since no check is made.
        ''' </summary>
        Public Sub New(ByVal sTrackableFormatNumber As String, ByVal strDealerCode As String)
            MyBase.New()
            Me.sTrackableFormatNumber = sTrackableFormatNumber
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply for TrackableItemListByFormat, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListByFormatResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListByFormat1

        ''' <summary>
        ''' The caller reads the listed items from this DataSet once the reply is deserialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public TrackableItemListByFormatResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal TrackableItemListByFormatResult As System.Data.DataSet)
            MyBase.New()
            Me.TrackableItemListByFormatResult = TrackableItemListByFormatResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request for TrackableItemListForPOReservedSaleOrdersWithSaleID. After the five-ID prefix
    ''' fields it inserts SaleOrderDetailID at Order 4, so SaleOrderID moves to Order 5 here instead
    ''' of 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForPOReservedSaleOrdersWithSaleID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListForPOReservedSaleOrdersWithSaleID

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public LocationID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public ProductID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public ItemStatusID As Integer

        ''' <summary>
        ''' The detail ID comes before SaleOrderID. Code copying values from the other sale-order
        ''' requests must not assume SaleOrderID is still at Order 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public SaleOrderDetailID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public SaleOrderID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The parameter list follows the same order as the Order values. Positional calls must
        ''' pass the detail ID before the sale order ID.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.SiteID = SiteID
            Me.LocationID = LocationID
            Me.ProductID = ProductID
            Me.ItemStatusID = ItemStatusID
            Me.SaleOrderDetailID = SaleOrderDetailID
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply for TrackableItemListForPOReservedSaleOrdersWithSaleID, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListForPOReservedSaleOrdersWithSaleIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class TrackableItemListForPOReservedSaleOrdersWithSaleID1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public TrackableItemListForPOReservedSaleOrdersWithSaleIDResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Keeps the passed DataSet reference unchanged.
        ''' </summary>
        Public Sub New(ByVal TrackableItemListForPOReservedSaleOrdersWithSaleIDResult As System.Data.DataSet)
            MyBase.New()
            Me.TrackableItemListForPOReservedSaleOrdersWithSaleIDResult = TrackableItemListForPOReservedSaleOrdersWithSaleIDResult
        End Sub
    End Class

    
    ''' <summary>
    ''' Request for InventoryListByte. It carries a site ID, a product ID and the dealer code, with
    ''' no header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class InventoryListByteRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public ProductID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Copies the three arguments in Order sequence.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.SiteID = SiteID
            Me.ProductID = ProductID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    
    ''' <summary>
    ''' Reply for InventoryListByte. Unlike the other list replies here, its result is raw bytes
    ''' rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)> _
    Public Class InventoryListByteResponse

        ''' <summary>
        ''' XmlElement with DataType base64Binary makes the byte array one base64 text element
        ''' rather than one element per byte. For example, 3 bytes become 4 base64 characters. The
        ''' array is Nothing until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public InventoryListByteResult() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Keeps the passed array itself. Arrays are reference types in VB, so later writes to the
        ''' caller's array show through this field.
        ''' </summary>
        Public Sub New(ByVal InventoryListByteResult() As Byte)
            MyBase.New()
            Me.InventoryListByteResult = InventoryListByteResult
        End Sub
    End Class

End Namespace
