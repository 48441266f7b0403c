' Defines the request and response message shapes for several SOAP service calls: a proof review
' pending list, two reconciliation dispute searches, a connection search that also carries an
' authentication header, a suspended connection list and an auto commission reconciliation save.
' Each request class holds the call's arguments as public fields, and each field's
' MessageBodyMember Order fixes its position inside a wrapper element. Each response class holds a
' single result: four of the five carry a byte array sent as base64 text, and one carries a
' DataSet. A caller fills a request through its full constructor, or through the parameterless one
' followed by field assignments, and the reply is read into the matching response class. The
' classes share no state, and Option Strict On rejects implicit narrowing conversions and late
' binding, so every value passed in must already have the field's exact type.
Option Strict On
Option Explicit On



''' <summary>
''' Wraps the nine arguments of the proof review pending list call. IsWrapped makes the serializer
''' place all body members inside one element named by WrapperName in the given namespace, so the
''' XML name comes from that attribute, not the class name. DebuggerStepThrough makes the debugger
''' step over its constructors, and EditorBrowsable Advanced hides the class from default
''' IntelliSense listings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProofReviewPendingList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProofReviewPendingListRequest
    
    ''' <summary>
    ''' Order values 0 through 8 set the sequence of the elements inside the wrapper. Renumbering a
    ''' member, or inserting one between others, changes the XML the service receives. No Name is
    ''' given, so each element takes the field's name exactly as written.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iReviewStatusID As Integer
    
    ''' <summary>
    ''' Date is a value type with no null state, so an unset sale date stays at Date.MinValue and is
    ''' sent as that value, not left out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public dtSaleFromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dtSaleToDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iChannelID As Integer
    
    ''' <summary>
    ''' Integer ID fields left unset are sent as 0, because nothing in this class tells an unset ID
    ''' apart from a real zero.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public bShowOnlyInAdequate As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public iProofQualityID As Integer
    
    ''' <summary>
    ''' Leaves every field at its type default: 0 for Integer, False for Boolean, Date.MinValue for
    ''' Date and Nothing for String. A caller can use it and then set only the fields it needs, one
    ''' by one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters appear in the same sequence as the Order numbers 0 to 8, so the argument position
    ''' matches the element position on the wire.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iReviewStatusID As Integer, ByVal dtSaleFromDate As Date, ByVal dtSaleToDate As Date, ByVal iChannelID As Integer, ByVal bShowOnlyInAdequate As Boolean, ByVal strDealerCode As String, ByVal iProofQualityID As Integer)
        ' Each parameter has the same name as a field and hides it inside this constructor. The
        ' Me. prefix on the following lines makes each assignment reach the field. Without it,
        ' each line would assign the parameter to itself and leave the field at its default.
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iEmployeeID = iEmployeeID
        Me.iReviewStatusID = iReviewStatusID
        Me.dtSaleFromDate = dtSaleFromDate
        Me.dtSaleToDate = dtSaleToDate
        Me.iChannelID = iChannelID
        Me.bShowOnlyInAdequate = bShowOnlyInAdequate
        ' The string is stored as given. This class does no null check, trimming or length check.
        Me.strDealerCode = strDealerCode
        Me.iProofQualityID = iProofQualityID
    End Sub
End Class

''' <summary>
''' Carries the reply to the proof review pending list call. Its WrapperName ends in Response, which
''' links it to the request above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProofReviewPendingListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProofReviewPendingListResponse
    
    ''' <summary>
    ''' The XmlElement attribute with DataType base64Binary writes the byte array as base64 text.
    ''' Every three bytes become four characters, so a 10-byte result is sent as 16 characters, the
    ''' last group padded. The caller must decode the bytes itself; nothing here interprets them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProofReviewPendingListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores a reference to the caller's array, not a copy, so later changes to that array are
    ''' visible through this field.
    ''' </summary>
    Public Sub New(ByVal ProofReviewPendingListResult() As Byte)
        MyBase.New
        Me.ProofReviewPendingListResult = ProofReviewPendingListResult
    End Sub
End Class

''' <summary>
''' Request for the general reconciliation dispute search, with ten body members. The class has no
''' Request suffix, and the matching reply class is ReconciliationDisputesSearchGeneral1; only the
''' WrapperName values tie the two together on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchGeneral", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReconciliationDisputesSearchGeneral
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iServiceprovider As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dtPeriodStartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dtPeriodEndDate As Date
    
    ''' <summary>
    ''' A single Integer here, while the auto commission save request further down takes its
    ''' selected networks as a String.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSelectedNetworks As Integer
    
    ''' <summary>
    ''' Despite the b prefix, this field is an Integer, so it is sent as an integer element and any
    ''' Integer value passes through unchanged. bResolved below has the same type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public bPrePay As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iReconciliationStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public bResolved As Integer
    
    ''' <summary>
    ''' sFilter and sStatementRef are free strings sent as given; this class does not parse or check
    ''' them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sFilter As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sStatementRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Ten parameters in Order 0 to 9, each copied to its field through Me. because the parameters
    ''' hide the fields of the same name.
    ''' </summary>
    Public Sub New(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String)
        MyBase.New
        Me.iServiceprovider = iServiceprovider
        Me.dtPeriodStartDate = dtPeriodStartDate
        Me.dtPeriodEndDate = dtPeriodEndDate
        Me.iSelectedNetworks = iSelectedNetworks
        Me.bPrePay = bPrePay
        Me.iReconciliationStatusID = iReconciliationStatusID
        Me.bResolved = bResolved
        Me.sFilter = sFilter
        Me.sStatementRef = sStatementRef
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the general dispute search, as its WrapperName ending in Response shows. The name
''' ReconciliationDisputesSearchGeneral already belongs to the request class in this namespace, so
''' this class carries the suffix 1 while the XML wrapper keeps the Response name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchGeneralResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReconciliationDisputesSearchGeneral1
    
    ''' <summary>
    ''' Result bytes sent as base64 text, four characters for every three bytes. They go straight to
    ''' the caller without being decoded here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ReconciliationDisputesSearchGeneralResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference, so the field and the argument point at the same array.
    ''' </summary>
    Public Sub New(ByVal ReconciliationDisputesSearchGeneralResult() As Byte)
        MyBase.New
        Me.ReconciliationDisputesSearchGeneralResult = ReconciliationDisputesSearchGeneralResult
    End Sub
End Class

''' <summary>
''' Request for the dispute search that returns bytes. Its first nine body members match the general
''' search in name, type and Order, and Orders 9 to 12 then add two decimal bounds, a Boolean flag
''' and the dealer code. The dealer code therefore sits at Order 12 here, not Order 9 as in the
''' general search.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReconciliationDisputesSearchByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iServiceprovider As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dtPeriodStartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dtPeriodEndDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSelectedNetworks As Integer
    
    ''' <summary>
    ''' As in the general search, bPrePay and bResolved are Integers, not Booleans, and go out as
    ''' integer elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public bPrePay As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iReconciliationStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public bResolved As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sFilter As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sStatementRef As String
    
    ''' <summary>
    ''' The two Decimal bounds both default to 0 when left unset. This class does not check that the
    ''' greater-than bound is below the less-than bound, so a caller that sets neither sends 0 and
    ''' 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public dDisputeValueGreaterThan As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public dDisputeValueLessThan As Decimal
    
    ''' <summary>
    ''' Boolean flag sent as true or false; it is False unless the caller sets it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public IsUnrecognisedOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirteen parameters in Order 0 to 12. Each is copied to the same-named field, so argument
    ''' position decides element position.
    ''' </summary>
    Public Sub New(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal dDisputeValueGreaterThan As Decimal, ByVal dDisputeValueLessThan As Decimal, ByVal IsUnrecognisedOnly As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.iServiceprovider = iServiceprovider
        Me.dtPeriodStartDate = dtPeriodStartDate
        Me.dtPeriodEndDate = dtPeriodEndDate
        Me.iSelectedNetworks = iSelectedNetworks
        Me.bPrePay = bPrePay
        Me.iReconciliationStatusID = iReconciliationStatusID
        Me.bResolved = bResolved
        Me.sFilter = sFilter
        Me.sStatementRef = sStatementRef
        Me.dDisputeValueGreaterThan = dDisputeValueGreaterThan
        Me.dDisputeValueLessThan = dDisputeValueLessThan
        Me.IsUnrecognisedOnly = IsUnrecognisedOnly
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the byte list dispute search; the single body member holds the result as an array of
''' bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReconciliationDisputesSearchByteListResponse
    
    ''' <summary>
    ''' Encoded as base64 text on the wire. A 9-byte result, for example, becomes 12 characters with
    ''' no padding, because 9 divides evenly by 3.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ReconciliationDisputesSearchByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference without copying it.
    ''' </summary>
    Public Sub New(ByVal ReconciliationDisputesSearchByteListResult() As Byte)
        MyBase.New
        Me.ReconciliationDisputesSearchByteListResult = ReconciliationDisputesSearchByteListResult
    End Sub
End Class

''' <summary>
''' Request for the connection search filtered by employee. It has 24 body members, Order 0 through
''' 23, plus one header member that is outside that numbering. It is the only request in this file
''' with a header member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearchWithEmployee", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ConnectionViewSearchWithEmployeeRequest
    
    ''' <summary>
    ''' MessageHeader puts cCalritroAuthentication in the SOAP header rather than the body. It
    ''' is the first constructor argument but is not one of the numbered body members.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Integer and Date filters in this class default to 0 and Date.MinValue when unset, and are
    ''' sent with those values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date
    
    ''' <summary>
    ''' ConnectionReference, SaleOrderReferance, PhoneNumber and IMEI are sent as strings exactly as
    ''' given. This class applies no format or length rules to them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SaleOrderReferance As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public PhoneNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public IMEI As String
    
    ''' <summary>
    ''' ConnectionStatusID at Order 7 and iConStatusID at Order 18 are separate elements. Setting
    ''' one does not set the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' AllConnection at Order 9 and bShowAll at Order 23 are independent Boolean flags, and each
    ''' defaults to False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public AllConnection As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sTarrifName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sNote As String
    
    ''' <summary>
    ''' Element names come from the field names as written, because no Name is set. The two
    ''' disconnect date fields keep their differing spellings on the wire, and renaming either one
    ''' changes the XML sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnecteDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public dtDisconnectedDateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public sDealerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public sCustomerName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public sPostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public iConStatusID As Integer
    
    ''' <summary>
    ''' The renewal date range uses the field names exactly as written for its element names, so
    ''' these spellings must match what the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public dtRenivalDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public dtRenivalDateTo As Date
    
    ''' <summary>
    ''' A single String. Any separator or list format inside it is up to the caller, and this class
    ''' does not parse or split it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public SalePersonDealerManagerIDs As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public DealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public bShowAll As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The first argument fills the header field. The remaining 24 follow the body Order from 0 to
    ''' 23, so the constructor's parameter positions are shifted by one relative to the Order
    ''' numbers.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal SaleOrderReferance As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal EmployeeID As Integer, ByVal iConStatusID As Integer, ByVal dtRenivalDateFrom As Date, ByVal dtRenivalDateTo As Date, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean)
        ' Each of the 25 parameters has the same name as a field. The Me. prefix on every
        ' assignment below is what stores the argument in the field rather than back into the
        ' parameter.
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.SaleOrderReferance = SaleOrderReferance
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.ConnectionStatusID = ConnectionStatusID
        Me.SiteID = SiteID
        Me.AllConnection = AllConnection
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.sDealerName = sDealerName
        Me.sCustomerName = sCustomerName
        Me.sPostCode = sPostCode
        Me.EmployeeID = EmployeeID
        Me.iConStatusID = iConStatusID
        Me.dtRenivalDateFrom = dtRenivalDateFrom
        Me.dtRenivalDateTo = dtRenivalDateTo
        Me.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
        Me.DealerCode = DealerCode
        Me.bShowAll = bShowAll
    End Sub
End Class

''' <summary>
''' Reply to the connection search. Unlike the other replies here, its result is a DataSet rather
''' than base64 bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearchWithEmployeeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ConnectionViewSearchWithEmployeeResponse
    
    ''' <summary>
    ''' DataSet writes itself as XML, schema and data together, so the caller receives tables and
    ''' columns without decoding any bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ConnectionViewSearchWithEmployeeResult As Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Holds the caller's DataSet reference; the object is shared, not cloned.
    ''' </summary>
    Public Sub New(ByVal ConnectionViewSearchWithEmployeeResult As Global.System.Data.DataSet)
        MyBase.New
        Me.ConnectionViewSearchWithEmployeeResult = ConnectionViewSearchWithEmployeeResult
    End Sub
End Class

''' <summary>
''' Request for the suspended connection list, with six body members in Order 0 to 5. All are
''' strings except ChannelID.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SuspendedConnectionListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SuspendedConnectionListByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public Customer As String
    
    ''' <summary>
    ''' Integer, so an unset channel is sent as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public PhoneNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ConnectionReferance As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six parameters in the same sequence as the Order numbers, each copied through Me. into the
    ''' field it hides.
    ''' </summary>
    Public Sub New(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String)
        MyBase.New
        Me.SaleOrderRef = SaleOrderRef
        Me.Customer = Customer
        Me.ChannelID = ChannelID
        Me.PhoneNo = PhoneNo
        Me.ConnectionReferance = ConnectionReferance
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the suspended connection list, holding one byte array result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SuspendedConnectionListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SuspendedConnectionListByteResponse
    
    ''' <summary>
    ''' Sent as base64 text; for example, 4 bytes become 8 characters, with two padding characters
    ''' in the second group.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SuspendedConnectionListByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as passed, with no copy.
    ''' </summary>
    Public Sub New(ByVal SuspendedConnectionListByteResult() As Byte)
        MyBase.New
        Me.SuspendedConnectionListByteResult = SuspendedConnectionListByteResult
    End Sub
End Class

''' <summary>
''' Request for the auto commission reconciliation save. It has 23 body members in Order 0 to 22:
''' seven DataSets, ten Integer mapping fields, two Strings, a Decimal, two Booleans and one more
''' Integer. Unlike the other classes in this file, it has no EditorBrowsable attribute, so it
''' appears in normal IntelliSense listings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDAL", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AutoCommissionReconciliationSave_LogicInDALRequest
    
    ''' <summary>
    ''' Each DataSet member is serialized in full, schema and rows, inside the wrapper. The size of
    ''' the message grows with the data the caller puts in them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public mdsConfiguration As Global.System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public mdsMain As Global.System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public mdsLookup As Global.System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public mdsCommissionStatement As Global.System.Data.DataSet
    
    ''' <summary>
    ''' The ten miMapField Integers at Orders 4 to 13 are sent as plain numbers. Any that are left
    ''' unset go out as 0, and this class gives 0 no special meaning.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public miMapFieldCommissionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public miMapFieldIMEIID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public miMapFieldPhoneNumberID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public miMapFieldCommissionTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public miMapFieldAgreementNumberID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public miMapFieldDateID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public miMapFieldTariffID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public miMapFieldPaymentReasonID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public miMapFieldCommentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public miMapFieldUserNameID As Integer
    
    ''' <summary>
    ''' Networks are passed here as one String, not as the Integer used by the dispute searches. Any
    ''' list format inside it is left to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public sSelectedNetworks As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' The last three DataSets come after the two strings, at Orders 16 to 18, not next to the
    ''' first four. Their position in the constructor follows that same order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public mdsReconciliationSearch As Global.System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public mdsConnectionElementPaymentDetail As Global.System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public mdsConnectionCommissionPayment As Global.System.Data.DataSet
    
    ''' <summary>
    ''' Decimal amount, 0 when unset. bIsClawback beside it is a plain Boolean flag.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public dCommissionDueForPeriod As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public bIsClawback As Boolean
    
    ''' <summary>
    ''' The phone number length and the leading-zero flag are sent as an Integer and a Boolean
    ''' exactly as given. This class does not apply them to any phone number itself.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public miPhoneNoLength As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public bIsPhoneNoStartwithZero As Boolean
    
    ''' <summary>
    ''' Leaves all seven DataSets as Nothing and the value fields at their defaults until the caller
    ''' assigns them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twenty-three parameters in Order 0 to 22. The DataSets are stored by reference, so edits the
    ''' caller makes to those objects after construction but before the call are what get
    ''' serialized.
    ''' </summary>
    Public Sub New(ByVal mdsConfiguration As Global.System.Data.DataSet, ByVal mdsMain As Global.System.Data.DataSet, ByVal mdsLookup As Global.System.Data.DataSet, ByVal mdsCommissionStatement As Global.System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal mdsReconciliationSearch As Global.System.Data.DataSet, ByVal mdsConnectionElementPaymentDetail As Global.System.Data.DataSet, ByVal mdsConnectionCommissionPayment As Global.System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean)
        ' Every parameter hides the field of the same name. The Me. prefix on each of the
        ' following assignments is what writes the argument into the field.
        MyBase.New
        Me.mdsConfiguration = mdsConfiguration
        Me.mdsMain = mdsMain
        Me.mdsLookup = mdsLookup
        Me.mdsCommissionStatement = mdsCommissionStatement
        Me.miMapFieldCommissionID = miMapFieldCommissionID
        Me.miMapFieldIMEIID = miMapFieldIMEIID
        Me.miMapFieldPhoneNumberID = miMapFieldPhoneNumberID
        Me.miMapFieldCommissionTypeID = miMapFieldCommissionTypeID
        Me.miMapFieldAgreementNumberID = miMapFieldAgreementNumberID
        Me.miMapFieldDateID = miMapFieldDateID
        Me.miMapFieldTariffID = miMapFieldTariffID
        Me.miMapFieldPaymentReasonID = miMapFieldPaymentReasonID
        Me.miMapFieldCommentID = miMapFieldCommentID
        Me.miMapFieldUserNameID = miMapFieldUserNameID
        Me.sSelectedNetworks = sSelectedNetworks
        Me.strDealerCode = strDealerCode
        Me.mdsReconciliationSearch = mdsReconciliationSearch
        Me.mdsConnectionElementPaymentDetail = mdsConnectionElementPaymentDetail
        Me.mdsConnectionCommissionPayment = mdsConnectionCommissionPayment
        Me.dCommissionDueForPeriod = dCommissionDueForPeriod
        Me.bIsClawback = bIsClawback
        Me.miPhoneNoLength = miPhoneNoLength
        Me.bIsPhoneNoStartwithZero = bIsPhoneNoStartwithZero
    End Sub
End Class
