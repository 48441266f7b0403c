''' <summary>
''' Defines the SOAP messages exchanged with the service: one header type holding a user name and
''' password, plus a request and a response message contract per operation. Every contract is
''' wrapped, so its body members are written inside an element named after the operation for the
''' request, or the operation plus Response for the reply, in the namespace set on each attribute
''' and in the sequence set by each Order value. Four request types carry the
''' cCalritroAuthentication object as a SOAP header and a DealerCode body member, while the others
''' send a strDealerCode body member and no header. Replies return either a System.Data.DataSet or a
''' byte array written as base64 text, and SaleOrderRetailSaveByteRequest sends two such arrays. The
''' types only hold data: constructors copy arguments into public fields, and only the header class
''' raises change notifications.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
Public Class cCalritroAuthentication
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for UserName; XmlSerializer ignores private fields, so the value reaches the
    ''' wire only through the public property.
    ''' </summary>
    Private userNameField As String

    ''' <summary>
    ''' Backing store for Password, read and written only through the Password property.
    ''' </summary>
    Private passwordField As String

    ''' <summary>
    ''' Holds any attributes on the incoming header element that match no declared member; Nothing
    ''' when there were none.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    ''' <summary>
    ''' Order 0 puts UserName before Password in the header; once one element has an explicit Order,
    ''' XmlSerializer requires every element member of the type to have one, so a new property needs
    ''' an Order too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads UserName
            ' back sees the new value; the setter does not compare old and new, so every
            ' assignment raises the event.
            Me.userNameField = value
            Me.RaisePropertyChanged("UserName")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 makes Password the second child element, right after UserName.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            ' Same store-then-notify order as UserName, so handlers see the updated password.
            Me.passwordField = value
            Me.RaisePropertyChanged("Password")
        End Set
    End Property

    ''' <summary>
    ''' XmlAnyAttribute collects unknown attributes on deserialization and writes them back on
    ''' serialization, so extra attributes survive a read-modify-send round trip instead of being
    ''' dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            ' Replacing the array raises the event, but changing an element inside the existing
            ' array does not, because the setter is never reached.
            Me.anyAttrField = value
            Me.RaisePropertyChanged("AnyAttr")
        End Set
    End Property

    ''' <summary>
    ''' Raised from RaisePropertyChanged for each property set; with no subscribers, VB RaiseEvent
    ''' does nothing, so setting properties before anyone listens is harmless.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Shared by all three setters; the name is passed as a string literal, so renaming a property
    ''' means updating its literal too, or listeners will get a name that matches nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always Me and the args carry only the name; handlers must read the
        ' property to get the value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapped request for CustomerSearchForLoyalty: the two body members go inside a
''' CustomerSearchForLoyalty element, and the authentication object travels separately as a SOAP
''' header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForLoyalty", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchForLoyaltyRequest

    ''' <summary>
    ''' MessageHeader places this object in the SOAP header rather than the body, so it has no Order
    ''' and is not part of the wrapper element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication

    ''' <summary>
    ''' Order 0 and 1 fix the body sequence as LoyaltyCardNumber then DealerCode; the receiver
    ''' matches by this sequence and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LoyaltyCardNumber As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealerCode As String

    ''' <summary>
    ''' Leaves the header and both strings as Nothing, so the caller can fill the public fields one
    ''' at a time before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Copies each argument unchanged, with no checks; Nothing for any argument is stored as
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.LoyaltyCardNumber = LoyaltyCardNumber
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerSearchForLoyalty; its wrapper element name is the request's wrapper name with
''' Response appended.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForLoyaltyResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchForLoyaltyResponse

    ''' <summary>
    ''' The only body member; its value is whatever DataSet the reply held, or Nothing when the
    ''' parameterless constructor was used and nothing was set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchForLoyaltyResult As System.Data.DataSet

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the given DataSet reference; DataSet is a reference type, so the field and the caller
    ''' share one object.
    ''' </summary>
    Public Sub New(ByVal CustomerSearchForLoyaltyResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchForLoyaltyResult = CustomerSearchForLoyaltyResult
    End Sub
End Class

''' <summary>
''' Wrapped request for LoadPromotions, with the authentication header plus five body members
''' ordered 0 to 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LoadPromotions", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LoadPromotionsRequest

    ''' <summary>
    ''' Sent in the SOAP header, the same header type used by the other three authenticated
    ''' requests.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication

    ''' <summary>
    ''' Integer body members are value types, so when left unset they are still sent as 0 rather
    ''' than being omitted.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer

    ''' <summary>
    ''' ChannelID sits at Order 2, between SiteID and LoyaltyCardNumber; the full constructor takes
    ''' its arguments in this same sequence.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public LoyaltyCardNumber As String

    ''' <summary>
    ''' DealerCode is the last body member at Order 4.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealerCode As String

    ''' <summary>
    ''' Leaves the header and strings as Nothing and the three integers as 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Parameter order mirrors the body Order values after the header; CustomerID, SiteID and
    ''' ChannelID are all Integer, so swapping two of them compiles and silently sends wrong values.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.SiteID = SiteID
        Me.ChannelID = ChannelID
        Me.LoyaltyCardNumber = LoyaltyCardNumber
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for LoadPromotions, carrying one DataSet under a LoadPromotionsResponse wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LoadPromotionsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LoadPromotionsResponse

    ''' <summary>
    ''' Nothing unless set by the full constructor or by deserializing a reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LoadPromotionsResult As System.Data.DataSet

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Keeps the caller's DataSet reference rather than a copy.
    ''' </summary>
    Public Sub New(ByVal LoadPromotionsResult As System.Data.DataSet)
        MyBase.New
        Me.LoadPromotionsResult = LoadPromotionsResult
    End Sub
End Class

''' <summary>
''' Wrapped request with no header member: the dealer code is its whole body, passed as
''' strDealerCode instead of the DealerCode name used by the authenticated requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailSaleConnectionWizardLookupByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailSaleConnectionWizardLookupByteListRequest

    ''' <summary>
    ''' Order 0 and the only body member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the dealer code unchanged; Nothing is kept as Nothing.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String)
        MyBase.New
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply carrying a single byte array rather than a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailSaleConnectionWizardLookupByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailSaleConnectionWizardLookupByteListResponse

    ''' <summary>
    ''' DataType base64Binary makes the byte array travel as base64 text inside the XML element; the
    ''' layout of the decoded bytes is not defined here and must be interpreted by the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public RetailSaleConnectionWizardLookupByteListResult() As Byte

    ''' <summary>
    ''' Leaves the result array as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Arrays are reference types, so this stores the caller's array itself; later changes the
    ''' caller makes to its elements are visible through this field.
    ''' </summary>
    Public Sub New(ByVal RetailSaleConnectionWizardLookupByteListResult() As Byte)
        MyBase.New
        Me.RetailSaleConnectionWizardLookupByteListResult = RetailSaleConnectionWizardLookupByteListResult
    End Sub
End Class

''' <summary>
''' Wrapped request with four integer filters and the dealer code, and no authentication header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemByteListRequest

    ''' <summary>
    ''' SiteID, LocationID, ProductID and ItemStatusID occupy Order 0 to 3; as value types each is
    ''' always sent, defaulting to 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public LocationID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ItemStatusID As Integer

    ''' <summary>
    ''' strDealerCode comes last at Order 4, after the four integers.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The first four parameters are all Integer and positional, so their order must follow the
    ''' body Order values exactly.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.LocationID = LocationID
        Me.ProductID = ProductID
        Me.ItemStatusID = ItemStatusID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply holding one base64-encoded byte array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class TrackableItemByteListResponse

    ''' <summary>
    ''' Written as base64 text in the XML; the decoded bytes are not interpreted in this type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public TrackableItemByteListResult() As Byte

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the given array reference without copying it.
    ''' </summary>
    Public Sub New(ByVal TrackableItemByteListResult() As Byte)
        MyBase.New
        Me.TrackableItemByteListResult = TrackableItemByteListResult
    End Sub
End Class

''' <summary>
''' Wrapped request with eleven body members ordered 0 to 10, two of them binary payloads, and no
''' authentication header; its reply is a DataSet rather than bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderRetailSaveByteRequest

    ''' <summary>
    ''' First binary payload, sent as base64 text; Nothing is allowed by the type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public bytChanges() As Byte

    ''' <summary>
    ''' Second binary payload at Order 1, also base64-encoded and kept separate from bytChanges.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public bytInvoiceChanges() As Byte

    ''' <summary>
    ''' bIsLayawaySale and bIsSaleReturn are separate Booleans, so the type allows both True at
    ''' once; it does not check them against each other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bIsLayawaySale As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public bIsSaleReturn As Boolean

    ''' <summary>
    ''' Three integer identifiers at Order 4 to 6; as value types each is sent as 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iLoginSiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iLoginEmployeeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iWorkstationID As Integer

    ''' <summary>
    ''' Boolean at Order 7, defaulting to False when built with the parameterless constructor.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public bSettleCreditNoteWithOutstandingCredit As Boolean

    ''' <summary>
    ''' Integer at Order 8, sent as 0 when not set; the type gives no special meaning to 0 itself.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public iOriginalSaleOrderIDForReturnSale As Integer

    ''' <summary>
    ''' Boolean at Order 9, just before the dealer code.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public bCalculateStaffCommission As Boolean

    ''' <summary>
    ''' Last body member at Order 10, named strDealerCode like the other requests that have no
    ''' header.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String

    ''' <summary>
    ''' Leaves both arrays and the string as Nothing, every Boolean False and every Integer 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Eleven positional parameters in body Order; the adjacent Booleans bIsLayawaySale and
    ''' bIsSaleReturn, and the three Integer identifiers that follow, can be swapped without a
    ''' compile error, so argument order matters.
    ''' </summary>
    Public Sub New(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.bytChanges = bytChanges
        Me.bytInvoiceChanges = bytInvoiceChanges
        Me.bIsLayawaySale = bIsLayawaySale
        Me.bIsSaleReturn = bIsSaleReturn
        Me.iLoginSiteID = iLoginSiteID
        Me.iLoginEmployeeID = iLoginEmployeeID
        Me.iWorkstationID = iWorkstationID
        Me.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
        Me.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
        Me.bCalculateStaffCommission = bCalculateStaffCommission
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to SaleOrderRetailSaveByte: despite the byte-array request, the result comes back as a
''' DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderRetailSaveByteResponse

    ''' <summary>
    ''' Nothing unless a reply or the full constructor supplied a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderRetailSaveByteResult As System.Data.DataSet

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the given DataSet reference.
    ''' </summary>
    Public Sub New(ByVal SaleOrderRetailSaveByteResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderRetailSaveByteResult = SaleOrderRetailSaveByteResult
    End Sub
End Class

''' <summary>
''' Wrapped request with three integer identifiers and the dealer code, and no header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitDataByteListRequest

    ''' <summary>
    ''' EmployeeID, SiteID and ApplicationId take Order 0 to 2 and are sent as 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ApplicationId As Integer

    ''' <summary>
    ''' strDealerCode is last at Order 3.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Integer parameters follow the body Order, so EmployeeID must come before SiteID and
    ''' ApplicationId.
    ''' </summary>
    Public Sub New(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.EmployeeID = EmployeeID
        Me.SiteID = SiteID
        Me.ApplicationId = ApplicationId
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply holding one base64-encoded byte array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitDataByteListResponse

    ''' <summary>
    ''' Base64 text on the wire, a plain Byte array in code.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InitDataByteListResult() As Byte

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the array reference as given.
    ''' </summary>
    Public Sub New(ByVal InitDataByteListResult() As Byte)
        MyBase.New
        Me.InitDataByteListResult = InitDataByteListResult
    End Sub
End Class

''' <summary>
''' Wrapped request with the authentication header and seventeen body members ordered 0 to 16; its
''' member list matches SearchEquipmentPendingConnectionsRequest field for field and differs only in
''' wrapper name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchEquipmentPendingConnectionsByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchEquipmentPendingConnectionsByteRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer

    ''' <summary>
    ''' Date is a value type, so an unset DateFrom or DateTo is still sent as Date.MinValue rather
    ''' than being left out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date

    ''' <summary>
    ''' Three free-text filters at Order 3 to 5; strings left as Nothing stay Nothing in the
    ''' message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public PhoneNumber As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IMEI As String

    ''' <summary>
    ''' ConnectionStatusID and SiteID at Order 6 and 7, each sent as 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ConnectionStatusID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer

    ''' <summary>
    ''' Boolean at Order 8, False by default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public AllConnection As Boolean

    ''' <summary>
    ''' Two string filters at Order 9 and 10, keeping the field names as spelled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String

    ''' <summary>
    ''' Second date range at Order 11 and 12; like DateFrom and DateTo, unset values go out as
    ''' Date.MinValue.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date

    ''' <summary>
    ''' Integer at Order 13, 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public LogedInEmployeeID As Integer

    ''' <summary>
    ''' Boolean at Order 14, False by default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bOnlyDespatchedConnection As Boolean

    ''' <summary>
    ''' DealerCode at Order 15 precedes NetworkStatusID, so it is not the last body member here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public DealerCode As String

    ''' <summary>
    ''' Last body member at Order 16; the full constructor likewise ends with this parameter.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public NetworkStatusID As Integer

    ''' <summary>
    ''' Leaves the header and strings Nothing, integers 0, Booleans False and dates at
    ''' Date.MinValue.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Eighteen positional parameters, the header first and then the body members in Order; several
    ''' neighbours share a type (two Dates, two Integers, two Strings), so misplaced arguments
    ''' compile and send wrong filters.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.ConnectionStatusID = ConnectionStatusID
        Me.SiteID = SiteID
        Me.AllConnection = AllConnection
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        Me.DealerCode = DealerCode
        Me.NetworkStatusID = NetworkStatusID
    End Sub
End Class

''' <summary>
''' Reply for the Byte variant, holding one base64-encoded array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchEquipmentPendingConnectionsByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchEquipmentPendingConnectionsByteResponse

    ''' <summary>
    ''' Base64 text in the XML, exposed as a Byte array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SearchEquipmentPendingConnectionsByteResult() As Byte

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the array reference as given.
    ''' </summary>
    Public Sub New(ByVal SearchEquipmentPendingConnectionsByteResult() As Byte)
        MyBase.New
        Me.SearchEquipmentPendingConnectionsByteResult = SearchEquipmentPendingConnectionsByteResult
    End Sub
End Class

''' <summary>
''' Same header and seventeen body members as SearchEquipmentPendingConnectionsByteRequest under a
''' different wrapper name, so a member change in one usually has to be mirrored in the other for
''' both operations to match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchEquipmentPendingConnections", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchEquipmentPendingConnectionsRequest

    ''' <summary>
    ''' Authentication object sent as the SOAP header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication

    ''' <summary>
    ''' Body members keep the same Order 0 to 16 as the Byte variant; the receiver reads them by
    ''' this sequence.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public PhoneNumber As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IMEI As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ConnectionStatusID As Integer

    ''' <summary>
    ''' SiteID at Order 7, after ConnectionStatusID and before AllConnection.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public AllConnection As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public LogedInEmployeeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bOnlyDespatchedConnection As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public DealerCode As String

    ''' <summary>
    ''' Last body member at Order 16, after DealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public NetworkStatusID As Integer

    ''' <summary>
    ''' Leaves every member at its type default, including Date.MinValue for the four dates.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Same eighteen-parameter order as the Byte variant, header first, so a call can move between
    ''' the two request types by changing only the class name.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.ConnectionStatusID = ConnectionStatusID
        Me.SiteID = SiteID
        Me.AllConnection = AllConnection
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        Me.DealerCode = DealerCode
        Me.NetworkStatusID = NetworkStatusID
    End Sub
End Class
