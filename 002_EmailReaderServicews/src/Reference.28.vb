' Defines the SOAP message shapes a WCF client uses to call seven customer search and listing
' operations, each as a request class paired with a response class. A request carries a
' cCalritroAuthentication object as a SOAP header and its criteria as body members. Those body
' members sit inside one wrapper element named by WrapperName and are serialized in their Order
' sequence. Each response wraps a single System.Data.DataSet holding the operation's result. The
' classes hold no logic: a caller fills a request field by field or through its all-arguments
' constructor, the channel serializes it, and the reply is read into the matching response class.
Option Strict On
Option Explicit On



''' <summary>
''' Request for the CustomerSearchForDisplayWithEmail operation. IsWrapped:=true puts all body
''' members inside one element named by WrapperName in WrapperNamespace. That string, not the class
''' name, is what the service matches, so it must keep its exact spelling. DebuggerStepThrough makes
''' the debugger step over these members, and EditorBrowsable Advanced keeps the type out of default
''' IntelliSense lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithEmail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchForDisplayWithEmailRequest
    
    ''' <summary>
    ''' Sent as a SOAP header rather than in the body, so it has no Order and sits outside the
    ''' wrapper element. Each request class in this file declares this header field first, in the
    ''' same namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' No Name is set on any MessageBodyMember in this file, so each field's own name becomes its
    ''' XML element name, and renaming a field changes the message. Order 0 to 22 fixes the element
    ''' sequence inside the wrapper, so inserting a member or renumbering one shifts the layout the
    ''' service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public FirstName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LastName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public OrganisationName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public CustomerCode As String
    
    ''' <summary>
    ''' Date is a value type, so Birthday is always serialized. If the caller never sets it, the
    ''' message carries Date's default, DateTime.MinValue, instead of leaving the element out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public Birthday As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Reference As String
    
    ''' <summary>
    ''' Booleans and Integers such as Active, CountryID and the ID fields cannot be Nothing. An
    ''' unset one goes out as False or 0, and this contract has no way to mark it as not supplied.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public PostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public Street As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public City As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public Mobile As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public Phone As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public CustomerTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public LoggingEmpID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public DealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public NetworkReference As String
    
    ''' <summary>
    ''' bDeleted and bShowAll are plain flags in the body and default to False when not assigned.
    ''' Their effect on the search is decided by the service, not by this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public bDeleted As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public AccountManagerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public SourceID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' EmailAddress is the only member that sets this request apart from
    ''' CustomerSearchForDisplayRequest. Members 0 to 21 of both classes match by name, type and
    ''' Order, and EmailAddress takes the next free position, 22.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public EmailAddress As String
    
    ''' <summary>
    ''' Leaves every field at its type default: Nothing for the header and strings, 0 for Integers,
    ''' False for Booleans and DateTime.MinValue for Birthday. A caller using this constructor must
    ''' assign the fields it needs before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The first parameter is the header, and the rest follow body Order exactly, so body argument
    ''' n fills the member with Order n. Of the 24 parameters, many are Strings, so swapping two of
    ''' them still compiles under Option Strict. Named arguments such as FirstName:= avoid that
    ''' risk.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal EmailAddress As String)
        MyBase.New
        ' Me. is needed on each assignment because each parameter shadows the field of the same
        ' name. Without it, the line would assign the parameter to itself and the field would stay
        ' at its default.
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.FirstName = FirstName
        Me.LastName = LastName
        Me.Name = Name
        Me.OrganisationName = OrganisationName
        Me.CustomerCode = CustomerCode
        Me.Birthday = Birthday
        Me.Reference = Reference
        Me.Active = Active
        Me.PostCode = PostCode
        Me.Street = Street
        Me.City = City
        Me.CountryID = CountryID
        Me.Mobile = Mobile
        Me.Phone = Phone
        Me.CustomerTypeID = CustomerTypeID
        Me.LoggingEmpID = LoggingEmpID
        Me.DealerCode = DealerCode
        Me.NetworkReference = NetworkReference
        Me.bDeleted = bDeleted
        Me.AccountManagerID = AccountManagerID
        Me.SourceID = SourceID
        Me.bShowAll = bShowAll
        ' No checks are made on any argument, so a Nothing or empty string passes straight into
        ' the outgoing message.
        Me.EmailAddress = EmailAddress
    End Sub
End Class

''' <summary>
''' Response for CustomerSearchForDisplayWithEmail. Its wrapper element
''' CustomerSearchForDisplayWithEmailResponse is what the reply is matched on.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithEmailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchForDisplayWithEmailResponse
    
    ''' <summary>
    ''' The whole result travels as one DataSet at Order 0. This contract does not constrain which
    ''' tables or columns the DataSet holds.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchForDisplayWithEmailResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves the result as Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference it is given. The DataSet is not cloned, so later changes through either
    ''' reference are seen by both.
    ''' </summary>
    Public Sub New(ByVal CustomerSearchForDisplayWithEmailResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchForDisplayWithEmailResult = CustomerSearchForDisplayWithEmailResult
    End Sub
End Class

''' <summary>
''' Request for CustomerSearchForDisplay. It has the same criteria as the WithEmail request minus
''' EmailAddress, so members 0 to 21 carry identical names, types and Order values in both classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplay", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchForDisplayRequest
    
    ''' <summary>
    ''' Being a header, this field takes no part in the body Order numbering, which starts at 0 on
    ''' the next member.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Names and Order values here match the WithEmail and OpprtunityPhoneNo requests member for
    ''' member. The same criteria therefore produce the same body elements in all three messages,
    ''' which differ only in wrapper name and in whether a member follows at Order 22.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public FirstName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LastName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public OrganisationName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public CustomerCode As String
    
    ''' <summary>
    ''' As in the WithEmail request, an unset Birthday is still sent, as DateTime.MinValue.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public Birthday As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Reference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public PostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public Street As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public City As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public Mobile As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public Phone As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public CustomerTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public LoggingEmpID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public DealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public NetworkReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public bDeleted As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public AccountManagerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public SourceID As Integer
    
    ''' <summary>
    ''' bShowAll is the last body member here, at Order 21, so the wrapper element holds 22
    ''' children.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' Leaves all fields at their type defaults, as the parameterless constructors of the other
    ''' request classes do.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes 23 parameters: the header, then the 22 body members in Order sequence. That is the
    ''' WithEmail constructor without its final EmailAddress argument.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.FirstName = FirstName
        Me.LastName = LastName
        Me.Name = Name
        Me.OrganisationName = OrganisationName
        Me.CustomerCode = CustomerCode
        Me.Birthday = Birthday
        Me.Reference = Reference
        Me.Active = Active
        Me.PostCode = PostCode
        Me.Street = Street
        Me.City = City
        Me.CountryID = CountryID
        Me.Mobile = Mobile
        Me.Phone = Phone
        Me.CustomerTypeID = CustomerTypeID
        Me.LoggingEmpID = LoggingEmpID
        Me.DealerCode = DealerCode
        Me.NetworkReference = NetworkReference
        Me.bDeleted = bDeleted
        Me.AccountManagerID = AccountManagerID
        Me.SourceID = SourceID
        ' The order of these assignments has no effect on the wire, because serialization follows
        ' the Order attributes, not the sequence of statements.
        Me.bShowAll = bShowAll
    End Sub
End Class

''' <summary>
''' Response for CustomerSearchForDisplay, matched on the CustomerSearchForDisplayResponse wrapper
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchForDisplayResponse
    
    ''' <summary>
    ''' The single DataSet returned by the operation, at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchForDisplayResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerSearchForDisplayResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchForDisplayResult = CustomerSearchForDisplayResult
    End Sub
End Class

''' <summary>
''' Request for CustomerSearchForDisplayWithOpprtunityPhoneNo. Here the class name equals the
''' wrapper name and has no Request suffix, while the paired response class takes the same name plus
''' 1. The WrapperName strings, not the class names, decide what goes on the wire, so their spelling
''' must stay exactly as it is.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithOpprtunityPhoneNo", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchForDisplayWithOpprtunityPhoneNo
    
    ''' <summary>
    ''' Same authentication header as the other requests, outside the body wrapper.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Members 0 to 21 repeat the CustomerSearchForDisplayRequest layout exactly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public FirstName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LastName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public OrganisationName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public CustomerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public Birthday As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Reference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public PostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public Street As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public City As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public Mobile As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public Phone As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public CustomerTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public LoggingEmpID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public DealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public NetworkReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public bDeleted As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public AccountManagerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public SourceID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public bShowAll As Boolean
    
    ''' <summary>
    ''' OpprPhoneNumber fills Order 22, the slot EmailAddress takes in the WithEmail request. The
    ''' two messages differ only in this member and in their wrapper names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public OpprPhoneNumber As String
    
    ''' <summary>
    ''' Leaves OpprPhoneNumber and every other field at its default until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes 24 parameters ending with a String, the same signature shape as the WithEmail
    ''' constructor. A call written for one therefore compiles against the other, with the last
    ''' string meaning a phone number instead of an email address.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.FirstName = FirstName
        Me.LastName = LastName
        Me.Name = Name
        Me.OrganisationName = OrganisationName
        Me.CustomerCode = CustomerCode
        Me.Birthday = Birthday
        Me.Reference = Reference
        Me.Active = Active
        Me.PostCode = PostCode
        Me.Street = Street
        Me.City = City
        Me.CountryID = CountryID
        Me.Mobile = Mobile
        Me.Phone = Phone
        Me.CustomerTypeID = CustomerTypeID
        Me.LoggingEmpID = LoggingEmpID
        Me.DealerCode = DealerCode
        Me.NetworkReference = NetworkReference
        Me.bDeleted = bDeleted
        Me.AccountManagerID = AccountManagerID
        Me.SourceID = SourceID
        Me.bShowAll = bShowAll
        Me.OpprPhoneNumber = OpprPhoneNumber
    End Sub
End Class

''' <summary>
''' Response for the opportunity-phone search. The class name carries a 1 suffix while its
''' WrapperName ends in Response: code refers to the class name, and the reply is matched on the
''' wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithOpprtunityPhoneNoResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchForDisplayWithOpprtunityPhoneNo1
    
    ''' <summary>
    ''' One DataSet at Order 0, with the same single-result shape as the other responses.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchForDisplayWithOpprtunityPhoneNoResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerSearchForDisplayWithOpprtunityPhoneNoResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchForDisplayWithOpprtunityPhoneNoResult = CustomerSearchForDisplayWithOpprtunityPhoneNoResult
    End Sub
End Class

''' <summary>
''' Request for CustomerListForSale. It looks up one customer by ID together with a dealer code,
''' rather than searching by criteria.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerListForSaleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' CustomerID is an Integer, so an unset value goes out as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    ''' <summary>
    ''' Named DealerCode here, while CustomerSearchSaleForIDRequest and CustomerSearchSaleAdvance
    ''' call the matching field strDealerCode. Because field names become element names, renaming
    ''' either one to match the other would change the element the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' After the header, the arguments follow body Order: CustomerID at 0, then DealerCode at 1.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Response for CustomerListForSale, matched on the CustomerListForSaleResponse wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerListForSaleResponse
    
    ''' <summary>
    ''' The listing result as one DataSet.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListForSaleResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListForSaleResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListForSaleResult = CustomerListForSaleResult
    End Sub
End Class

''' <summary>
''' Request for CustomerListForSaleWithCheckCreditTerms. It inserts bCheckCreditTerms at Order 1,
''' between CustomerID and DealerCode, which pushes DealerCode to Order 2 compared with
''' CustomerListForSaleRequest. The two layouts cannot be filled interchangeably by position.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithCheckCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerListForSaleWithCheckCreditTerms
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    ''' <summary>
    ''' Defaults to False when the parameterless constructor is used, so a caller that wants the
    ''' credit-terms check must set it to True.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bCheckCreditTerms As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments run header, CustomerID, bCheckCreditTerms, DealerCode, matching Order 0 to 2.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.bCheckCreditTerms = bCheckCreditTerms
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Response paired with CustomerListForSaleWithCheckCreditTerms. The 1 suffix keeps its class name
''' distinct from the request's, while its wrapper keeps the Response suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithCheckCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerListForSaleWithCheckCreditTerms1
    
    ''' <summary>
    ''' The result DataSet at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListForSaleWithCheckCreditTermsResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListForSaleWithCheckCreditTermsResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListForSaleWithCheckCreditTermsResult = CustomerListForSaleWithCheckCreditTermsResult
    End Sub
End Class

''' <summary>
''' Request for CustomerSearchSaleAdvance, a criteria search with its own field set. It uses
''' Postcode and Company, where the search-for-display requests use PostCode and OrganisationName,
''' and orders its members differently. XML names are case sensitive, so Postcode and PostCode are
''' different elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleAdvance", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchSaleAdvance
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public Postcode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public Mobile As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CustomerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public Company As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public Phone As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Street As String
    
    ''' <summary>
    ''' Birthday sits at Order 7 here, not 5 as in the search-for-display requests. As a Date it is
    ''' always sent, as DateTime.MinValue if unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public Birthday As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public City As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public CustomerTypeID As Integer
    
    ''' <summary>
    ''' strDealerCode is the last member, at Order 12, and its element name differs from the
    ''' DealerCode used by the CustomerListForSale requests.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes 14 parameters: the header, then the 13 body members in Order sequence. For example,
    ''' Name (Order 0) is the second argument, and Birthday (Order 7) is the ninth argument counting
    ''' the header.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.Name = Name
        Me.Postcode = Postcode
        Me.Mobile = Mobile
        Me.CustomerCode = CustomerCode
        Me.Company = Company
        Me.Phone = Phone
        Me.Street = Street
        Me.Birthday = Birthday
        Me.City = City
        Me.CountryID = CountryID
        Me.Active = Active
        Me.CustomerTypeID = CustomerTypeID
        ' Assignments only, with no validation of any criteria before sending.
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for CustomerSearchSaleAdvance. Its class name carries a 1 suffix while its wrapper ends
''' in Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleAdvanceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchSaleAdvance1
    
    ''' <summary>
    ''' The search result as one DataSet at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchSaleAdvanceResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerSearchSaleAdvanceResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchSaleAdvanceResult = CustomerSearchSaleAdvanceResult
    End Sub
End Class

''' <summary>
''' Request for CustomerSearchSaleForID. It has the same two body members as
''' CustomerListForSaleRequest, CustomerID at 0 and a dealer code at 1. Here the dealer code element
''' is named strDealerCode, so the two messages differ on the wire despite their matching shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchSaleForIDRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header, then CustomerID and strDealerCode in Order sequence, and only assigns
    ''' them.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for CustomerSearchSaleForID, the last of the seven request and response pairs. Like the
''' other responses it has one DataSet body member and no header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerSearchSaleForIDResponse
    
    ''' <summary>
    ''' The lookup result for the given CustomerID, delivered as one DataSet.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchSaleForIDResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given DataSet reference as the result.
    ''' </summary>
    Public Sub New(ByVal CustomerSearchSaleForIDResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchSaleForIDResult = CustomerSearchSaleForIDResult
    End Sub
End Class
