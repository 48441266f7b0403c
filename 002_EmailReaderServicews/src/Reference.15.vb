' Defines SOAP message contracts that fix how each request and reply of a set of service
' operations is laid out on the wire: which members go in the header, which go in the body and in
' what order, and which wrapper element encloses them. Each request type is paired with a reply
' type whose wrapper name is the request's wrapper name plus Response, and each reply holds
' exactly one result member. Three despatch and delivery-method requests also carry an
' authentication header member. The trackable-item requests have only body members, and
' strDealerCode comes last in each of them. Option Strict forces explicit casts wherever a reply
' is typed as Object.
Option Strict On
Option Explicit On



''' <summary>
''' IsWrapped is true, so the body members are placed inside one element named by WrapperName in
''' WrapperNamespace. The service matches the operation on that element, so editing either string
''' breaks the call even if the class name is unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllDeliveryMethodWithLabelPrinterList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllDeliveryMethodWithLabelPrinterListRequest
    
    ''' <summary>
    ''' This goes in the SOAP header, not the body, under the member name
    ''' cCalritroAuthentication. Renaming the field or changing its namespace changes the header
    ''' element the service looks for.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Order values fix the sequence of body elements: CustomerID, DeliveryMethodID, WorkStationID,
    ''' strDealerCode. To add a member, renumber so that the sequence still matches what the service
    ''' expects. Declaration order does not decide placement.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DeliveryMethodID As Integer
    
    ''' <summary>
    ''' WorkStationID sits between two other Integer members. A positional constructor call that
    ''' swaps any of the three still compiles, so check argument order by hand.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public WorkStationID As Integer
    
    ''' <summary>
    ''' When only the parameterless constructor runs, this is Nothing and the three Integer members
    ''' hold 0. Those defaults are what the request carries unless a caller sets them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' The parameterless constructor lets the serializer create an empty instance while reading a
    ''' message. Every field then holds its type's default until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns each argument to the member of the same name, with no checks. The Me prefix is
    ''' required because each parameter hides the field of identical name, so without it the
    ''' assignments would only change the parameters.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.DeliveryMethodID = DeliveryMethodID
        Me.WorkStationID = WorkStationID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply wrapper for the delivery-method request. Its only body member is the result array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllDeliveryMethodWithLabelPrinterListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllDeliveryMethodWithLabelPrinterListResponse
    
    ''' <summary>
    ''' Typed only as an Object array, so the element types are not fixed by this contract. Under
    ''' Option Strict each element needs an explicit cast, and its runtime type should be checked
    ''' before use.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListAllDeliveryMethodWithLabelPrinterListResult() As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference itself. Later changes to that array's elements are visible
    ''' through this member.
    ''' </summary>
    Public Sub New(ByVal CustomerListAllDeliveryMethodWithLabelPrinterListResult() As Object)
        MyBase.New
        Me.CustomerListAllDeliveryMethodWithLabelPrinterListResult = CustomerListAllDeliveryMethodWithLabelPrinterListResult
    End Sub
End Class

''' <summary>
''' Second request that carries the authentication header. Here strDealerCode comes first in the
''' body, unlike the delivery-method request and the trackable-item requests, where it comes last.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchLookupListRequest
    
    ''' <summary>
    ''' Header member, sent outside the body in the same namespace. It takes no Order, because
    ''' ordering applies only to body members.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Order 0 puts strDealerCode before WorkStationID. The wire order comes from Order, not from
    ''' the declaration or from the constructor's parameter list.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public WorkStationID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the header and both body members. Passing Nothing for the authentication argument
    ''' leaves the header member unset.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.strDealerCode = strDealerCode
        Me.WorkStationID = WorkStationID
    End Sub
End Class

''' <summary>
''' Reply wrapper for the despatch lookup list. It holds a single byte-array result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchLookupListResponse
    
    ''' <summary>
    ''' The byte array travels as base64 text and is turned back into raw bytes on receipt. The
    ''' XmlElement DataType takes effect only when the XML serializer formats this contract. Nothing
    ''' here says what the bytes hold, so decoding them is up to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public SaleDespatchLookupListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the passed array reference as is, without copying the bytes.
    ''' </summary>
    Public Sub New(ByVal SaleDespatchLookupListResult() As Byte)
        MyBase.New
        Me.SaleDespatchLookupListResult = SaleDespatchLookupListResult
    End Sub
End Class

''' <summary>
''' Third request that carries the authentication header. It has the largest body in this set: eight
''' members at Order 0 to 7.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupLoadDataNewLoadLookups", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchLookupLoadDataNewLoadLookupsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' strDealerCode and WorkStationID lead the body in the same order as in the plain lookup-list
    ''' request. Code that builds both requests can fill these two the same way.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public WorkStationID As Integer
    
    ''' <summary>
    ''' blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID and iDespatchID follow at Order 2 to
    ''' 7. Positional constructor calls must keep that sequence.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public blInitial As Boolean
    
    ''' <summary>
    ''' iSaleID, iStockSiteID and iDespatchID are all Integer, so swapping them in a constructor
    ''' call compiles without error and sends the wrong ids.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSaleID As Integer
    
    ''' <summary>
    ''' A whole DataSet goes in the request body, serialized as XML with its tables and rows, so the
    ''' message grows with the data it holds. Nothing leaves the member empty.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dsSaleLocal As System.Data.DataSet
    
    ''' <summary>
    ''' sFilter is a free-text string and is sent as given. No format is checked on this side.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sFilter As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iDespatchID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters mirror the header first, then body Order 0 to 7. The DataSet is stored by
    ''' reference, so whatever state it holds when the request is serialized is what gets sent.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.strDealerCode = strDealerCode
        Me.WorkStationID = WorkStationID
        Me.blInitial = blInitial
        Me.iSaleID = iSaleID
        Me.dsSaleLocal = dsSaleLocal
        Me.sFilter = sFilter
        Me.iStockSiteID = iStockSiteID
        Me.iDespatchID = iDespatchID
    End Sub
End Class

''' <summary>
''' Reply wrapper for the lookup load. Like the lookup-list reply, it returns a byte array rather
''' than a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupLoadDataNewLoadLookupsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchLookupLoadDataNewLoadLookupsResponse
    
    ''' <summary>
    ''' Sent as base64 text and restored to bytes on receipt. The meaning of the bytes is left to
    ''' the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public SaleDespatchLookupLoadDataNewLoadLookupsResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference without copying.
    ''' </summary>
    Public Sub New(ByVal SaleDespatchLookupLoadDataNewLoadLookupsResult() As Byte)
        MyBase.New
        Me.SaleDespatchLookupLoadDataNewLoadLookupsResult = SaleDespatchLookupLoadDataNewLoadLookupsResult
    End Sub
End Class

''' <summary>
''' Unlike the despatch and delivery method requests, this one has no cCalritroAuthentication
''' header member, so only the body is sent. Its body is the number list followed by
''' strDealerCode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackItemsList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackItemsListRequest
    
    ''' <summary>
    ''' The number list is a String array. A Nothing array and an empty array are different values
    ''' for the caller, and the constructor stores whichever one it is given without copying it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableNumbers() As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body Order: the number list first, then strDealerCode.
    ''' </summary>
    Public Sub New(ByVal TrackableNumbers() As String, ByVal strDealerCode As String)
        MyBase.New
        Me.TrackableNumbers = TrackableNumbers
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply wrapper for the number-list request. It holds one base64 byte result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackItemsListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackItemsListResponse
    
    ''' <summary>
    ''' Base64 on the wire, raw bytes in memory. Interpreting them is up to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public TrackItemsListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TrackItemsListResult() As Byte)
        MyBase.New
        Me.TrackItemsListResult = TrackItemsListResult
    End Sub
End Class

''' <summary>
''' This request class keeps the operation's own name, with no Request suffix. XML element names are
''' case-sensitive, so the mixed-case spelling in WrapperName must stay exactly as written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemWIthoutTrackableItemID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemWIthoutTrackableItemID
    
    ''' <summary>
    ''' Three body members in order: the number text, a format type id, then strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sTrackableNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iTrackableFormatTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body Order 0 to 2. Each value is assigned unchanged.
    ''' </summary>
    Public Sub New(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.sTrackableNumber = sTrackableNumber
        Me.iTrackableFormatTypeID = iTrackableFormatTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' The class name ends in 1 because the request class already uses the plain name. The wire name
''' comes from WrapperName, so renaming this class does not change the message, but editing
''' WrapperName does.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemWIthoutTrackableItemIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemWIthoutTrackableItemID1
    
    ''' <summary>
    ''' Boolean result. A reply that is never filled reads False, which cannot be told apart from an
    ''' explicit False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemWIthoutTrackableItemIDResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TrackableItemWIthoutTrackableItemIDResult As Boolean)
        MyBase.New
        Me.TrackableItemWIthoutTrackableItemIDResult = TrackableItemWIthoutTrackableItemIDResult
    End Sub
End Class

''' <summary>
''' Same body as the request without an item id, plus iTrackableItemID at Order 2, which moves
''' strDealerCode to Order 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListWIthTrackableItemID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListWIthTrackableItemID
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sTrackableNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iTrackableFormatTypeID As Integer
    
    ''' <summary>
    ''' This is the only member that differs from the request without an item id. An unset value
    ''' holds 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iTrackableItemID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' sTrackableNumber, then the format type id and the item id, then the dealer code. The two
    ''' adjacent Integers can be swapped by mistake without a compile error.
    ''' </summary>
    Public Sub New(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.sTrackableNumber = sTrackableNumber
        Me.iTrackableFormatTypeID = iTrackableFormatTypeID
        Me.iTrackableItemID = iTrackableItemID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Named with a trailing 1 to avoid clashing with its request class. Its wrapper name adds
''' Response, as for every reply here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListWIthTrackableItemIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListWIthTrackableItemID1
    
    ''' <summary>
    ''' Boolean result that defaults to False when never assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemListWIthTrackableItemIDResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TrackableItemListWIthTrackableItemIDResult As Boolean)
        MyBase.New
        Me.TrackableItemListWIthTrackableItemIDResult = TrackableItemListWIthTrackableItemIDResult
    End Sub
End Class

''' <summary>
''' Extends the item-id request with iItemStatusID at Order 3. It uses a Request suffix, so its
''' reply keeps the plain name with Response and needs no 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="IsTrackableItemExist", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class IsTrackableItemExistRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sTrackableNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iTrackableFormatTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iTrackableItemID As Integer
    
    ''' <summary>
    ''' iItemStatusID is one of three consecutive Integer members after the number text. Order, not
    ''' the declaration, places it before strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iItemStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Three Integer parameters in a row: format type id, item id and status id. Their order must
    ''' match body Order 1 to 3.
    ''' </summary>
    Public Sub New(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.sTrackableNumber = sTrackableNumber
        Me.iTrackableFormatTypeID = iTrackableFormatTypeID
        Me.iTrackableItemID = iTrackableItemID
        Me.iItemStatusID = iItemStatusID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="IsTrackableItemExistResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class IsTrackableItemExistResponse
    
    ''' <summary>
    ''' Boolean answer. False is both the default and a possible reply value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public IsTrackableItemExistResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal IsTrackableItemExistResult As Boolean)
        MyBase.New
        Me.IsTrackableItemExistResult = IsTrackableItemExistResult
    End Sub
End Class

''' <summary>
''' Five Integer filters at Order 0 to 4, then strDealerCode. Integer members cannot be Nothing, so
''' any filter left unset holds 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrder", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListBySaleOrder
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LocationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ItemStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five Integer parameters in a row. Any swap compiles silently, so keep the SiteID,
    ''' LocationID, ProductID, ItemStatusID, SaleOrderID sequence.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.LocationID = LocationID
        Me.ProductID = ProductID
        Me.ItemStatusID = ItemStatusID
        Me.SaleOrderID = SaleOrderID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply class named with a trailing 1 because the request class already uses the operation name.
''' It returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListBySaleOrder1
    
    ''' <summary>
    ''' Reply data as a DataSet. Check for Nothing before reading its tables.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemListBySaleOrderResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TrackableItemListBySaleOrderResult As System.Data.DataSet)
        MyBase.New
        Me.TrackableItemListBySaleOrderResult = TrackableItemListBySaleOrderResult
    End Sub
End Class

''' <summary>
''' Same five filters as the sale-order list, then TrackableItemId at Order 5, sScanText at Order 6
''' and strDealerCode at Order 7.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderForDespatch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListBySaleOrderForDespatch
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LocationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ItemStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SaleOrderID As Integer
    
    ''' <summary>
    ''' The element name comes from the member name, so the lowercase d in TrackableItemId is what
    ''' goes on the wire. It differs from the iTrackableItemID spelling in other requests and must
    ''' not be unified with it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public TrackableItemId As Integer
    
    ''' <summary>
    ''' Scan text is sent as given. No parsing or validation happens here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sScanText As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six Integer parameters precede the two strings, so positional calls need care. Each value is
    ''' assigned as passed.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String)
        MyBase.New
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
''' Reply class with a trailing 1 for the despatch variant. It holds a single DataSet result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderForDespatchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListBySaleOrderForDespatch1
    
    ''' <summary>
    ''' DataSet result. It is Nothing when the reply carries no data set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemListBySaleOrderForDespatchResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TrackableItemListBySaleOrderForDespatchResult As System.Data.DataSet)
        MyBase.New
        Me.TrackableItemListBySaleOrderForDespatchResult = TrackableItemListBySaleOrderForDespatchResult
    End Sub
End Class

''' <summary>
''' Same five filters as the sale-order list, with bWithTrackables at Order 5 and strDealerCode at
''' Order 6.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderWithTrackables", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListBySaleOrderWithTrackables
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LocationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ItemStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SaleOrderID As Integer
    
    ''' <summary>
    ''' A Boolean switch sent in the body. It defaults to False when left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bWithTrackables As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters mirror body Order 0 to 6. Only the flag and the dealer code differ in type from
    ''' the leading Integers.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal bWithTrackables As Boolean, ByVal strDealerCode As String)
        MyBase.New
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
''' Reply class with a trailing 1. Its wrapper name adds Response to the request's wrapper name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListBySaleOrderWithTrackablesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListBySaleOrderWithTrackables1
    
    ''' <summary>
    ''' DataSet result. Check for Nothing before use.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemListBySaleOrderWithTrackablesResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TrackableItemListBySaleOrderWithTrackablesResult As System.Data.DataSet)
        MyBase.New
        Me.TrackableItemListBySaleOrderWithTrackablesResult = TrackableItemListBySaleOrderWithTrackablesResult
    End Sub
End Class

''' <summary>
''' Smallest trackable-item request: the format number text, then strDealerCode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListByFormat", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListByFormat
    
    ''' <summary>
    ''' Format number is sent as text, unlike the Integer format type ids in other requests.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sTrackableFormatNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body Order: the format number, then the dealer code.
    ''' </summary>
    Public Sub New(ByVal sTrackableFormatNumber As String, ByVal strDealerCode As String)
        MyBase.New
        Me.sTrackableFormatNumber = sTrackableFormatNumber
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply class with a trailing 1 for the format lookup. It holds one DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemListByFormatResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemListByFormat1
    
    ''' <summary>
    ''' DataSet result. A reply built with the parameterless constructor leaves it Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public TrackableItemListByFormatResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as given, without copying its tables.
    ''' </summary>
    Public Sub New(ByVal TrackableItemListByFormatResult As System.Data.DataSet)
        MyBase.New
        Me.TrackableItemListByFormatResult = TrackableItemListByFormatResult
    End Sub
End Class
