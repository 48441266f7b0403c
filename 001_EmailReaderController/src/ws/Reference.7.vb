' Defines the message contracts a client uses to call a SOAP web service over WCF. Each Request
' class is the body sent for one operation, and the matching Response class is the body returned.
' Every class wraps its public fields in an element named by WrapperName in one shared namespace,
' and each field becomes a child element written in ascending Order. The parameterless
' constructors let the serializer create and fill instances, while the full constructors set every
' field in one call. Several replies carry only a byte array, and the reconciliation pairs repeat
' some request members in the response.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ProofReviewPendingList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class ProofReviewPendingListRequest
        
        ''' <summary>
        ''' With wrapper ProofReviewPendingList and Orders 0 through 8, a request serializes as that
        ''' element holding nine children in the sequence iSiteID, iEmployeeID, iReviewStatusID,
        ''' dtSaleFromDate, dtSaleToDate, iChannelID, bShowOnlyInAdequate, strDealerCode,
        ''' iProofQualityID. Renumbering any Order changes that sequence on the wire. The class is
        ''' marked EditorBrowsable Advanced, so IntelliSense may hide it by default, and being
        ''' Partial it can gain members from another file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        ''' <summary>
        ''' Every member's Namespace repeats the wrapper's namespace, so each child element is
        ''' qualified the same way as its parent. Changing one string here alters that element's
        ''' qualified name on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iReviewStatusID As Integer
        
        ''' <summary>
        ''' Date is a value type, so if an instance comes from the parameterless constructor and
        ''' this field is never set, it keeps Date.MinValue rather than Nothing. The same holds for
        ''' dtSaleToDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dtSaleFromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtSaleToDate As Date
        
        ''' <summary>
        ''' iChannelID sits at Order 5, between the date range and bShowOnlyInAdequate. Its position
        ''' in the body comes from that Order value, which matches where it is declared.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public bShowOnlyInAdequate As Boolean
        
        ''' <summary>
        ''' strDealerCode is the only reference-type member of this request. It is therefore the
        ''' only one that stays Nothing after the parameterless constructor, while the Integer
        ''' fields default to 0 and the Boolean to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' iProofQualityID closes the body at Order 8. A new member appended to this contract needs
        ''' Order 9 or higher to come after it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public iProofQualityID As Integer
        
        ''' <summary>
        ''' Leaves every field at its type's default so the serializer can create an instance first
        ''' and then assign each body member as it reads it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Inside this constructor the
        ''' parameters shadow the fields, so the Me qualifier is what selects the field. Parameters
        ''' follow the Order sequence 0 to 8, but the Integer ones can be swapped by mistake without
        ''' a compile error.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iReviewStatusID As Integer, ByVal dtSaleFromDate As Date, ByVal dtSaleToDate As Date, ByVal iChannelID As Integer, ByVal bShowOnlyInAdequate As Boolean, ByVal strDealerCode As String, ByVal iProofQualityID As Integer)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iEmployeeID = iEmployeeID
            Me.iReviewStatusID = iReviewStatusID
            Me.dtSaleFromDate = dtSaleFromDate
            Me.dtSaleToDate = dtSaleToDate
            Me.iChannelID = iChannelID
            Me.bShowOnlyInAdequate = bShowOnlyInAdequate
            Me.strDealerCode = strDealerCode
            Me.iProofQualityID = iProofQualityID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProofReviewPendingListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ProofReviewPendingListResponse
        
        ''' <summary>
        ''' The reply carries a single byte array. XmlElementAttribute with DataType base64Binary
        ''' marks it to be written as base64 text inside one element when XmlSerializer formatting
        ''' is used. The contract itself puts no structure on the bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ProofReviewPendingListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference rather than a copy. Changes the caller makes to its array
        ''' after construction are seen through this field.
        ''' </summary>
        Public Sub New(ByVal ProofReviewPendingListResult() As Byte)
            MyBase.New
            Me.ProofReviewPendingListResult = ProofReviewPendingListResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronizing", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSynchronizingRequest
        
        ''' <summary>
        ''' The two DataSet members lead the body at Orders 0 and 1, ahead of every scalar field.
        ''' DataSet implements IXmlSerializable, so each one is written with its own schema and
        ''' rows, which can make this body large.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DSConsideredProduct As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DSProductType As System.Data.DataSet
        
        ''' <summary>
        ''' EmployeeID here has no i prefix, unlike iSiteID at Order 10 in the same body. The
        ''' element name on the wire follows the member name exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public RepositoryURL As String
        
        ''' <summary>
        ''' The member name, spelled as it stands, is also the element name. Renaming it here would
        ''' rename the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public FinacialDetailFrom As Date
        
        ''' <summary>
        ''' Latest is a Boolean, so it is always sent and defaults to False when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public Latest As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public RepositoryCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' SynchronizingID also appears in ProductSynchronizingResponse at Order 1. The caller
        ''' sends a value here and reads a value back from the response field of the same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public SynchronizingID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public IsSynchronizeWithRRP As Boolean
        
        ''' <summary>
        ''' iSiteID is the last member of this body at Order 10, whereas it is first in
        ''' ProofReviewPendingListRequest. Each message numbers its members independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public iSiteID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both DataSet references as given without copying. Rows added to or changed in
        ''' those DataSets after construction are part of what gets serialized.
        ''' </summary>
        Public Sub New(ByVal DSConsideredProduct As System.Data.DataSet, ByVal DSProductType As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal RepositoryURL As String, ByVal FinacialDetailFrom As Date, ByVal Latest As Boolean, ByVal RepositoryCode As String, ByVal DealerCode As String, ByVal SynchronizingID As Integer, ByVal IsSynchronizeWithRRP As Boolean, ByVal iSiteID As Integer)
            MyBase.New
            Me.DSConsideredProduct = DSConsideredProduct
            Me.DSProductType = DSProductType
            Me.EmployeeID = EmployeeID
            Me.RepositoryURL = RepositoryURL
            Me.FinacialDetailFrom = FinacialDetailFrom
            Me.Latest = Latest
            Me.RepositoryCode = RepositoryCode
            Me.DealerCode = DealerCode
            Me.SynchronizingID = SynchronizingID
            Me.IsSynchronizeWithRRP = IsSynchronizeWithRRP
            Me.iSiteID = iSiteID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronizingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSynchronizingResponse
        
        ''' <summary>
        ''' The reply holds an Integer result at Order 0, followed at Order 1 by SynchronizingID,
        ''' the member that also appears in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductSynchronizingResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SynchronizingID As Integer
        
        ''' <summary>
        ''' Used when the reply is deserialized. Both Integer fields start at 0 until the serializer
        ''' assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result and SynchronizingID in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal ProductSynchronizingResult As Integer, ByVal SynchronizingID As Integer)
            MyBase.New
            Me.ProductSynchronizingResult = ProductSynchronizingResult
            Me.SynchronizingID = SynchronizingID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDAL", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class AutoCommissionReconciliationSave_LogicInDALRequest
        
        ''' <summary>
        ''' This body has 23 members numbered 0 through 22, including seven DataSet fields. Members
        ''' from Order 3 onward mix DataSets with scalars, so the wire sequence alternates between
        ''' large and small elements exactly as numbered here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public mdsConfiguration As System.Data.DataSet
        
        ''' <summary>
        ''' mdsMain sits at Order 1. The compressed request uses that same Order for its byte array
        ''' arrData instead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public mdsMain As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public mdsLookup As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public mdsCommissionStatement As System.Data.DataSet
        
        ''' <summary>
        ''' The ten miMapField Integer members occupy Orders 4 through 13 in one unbroken run. The
        ''' contract only types them as Integer and places no limit on their values.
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
        ''' sSelectedNetworks is one String element at Order 14. Any structure inside the text is
        ''' not expressed by this contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public sSelectedNetworks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' mdsReconciliationSearch, mdsConnectionElementPaymentDetail,
        ''' mdsConnectionCommissionPayment, dCommissionDueForPeriod and mdsCommissionStatement also
        ''' appear in AutoCommissionReconciliationSave_LogicInDALResponse. The reply can therefore
        ''' return a value for each of these five items the caller sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public mdsReconciliationSearch As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public mdsConnectionElementPaymentDetail As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
        Public mdsConnectionCommissionPayment As System.Data.DataSet
        
        ''' <summary>
        ''' Decimal holds exact base-10 values, so an amount such as 12.35 is serialized without the
        ''' binary rounding a Double would introduce.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
        Public dCommissionDueForPeriod As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
        Public bIsClawback As Boolean
        
        ''' <summary>
        ''' miPhoneNoLength and bIsPhoneNoStartwithZero close the body at Orders 21 and 22. Neither
        ''' appears in the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
        Public miPhoneNoLength As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
        Public bIsPhoneNoStartwithZero As Boolean
        
        ''' <summary>
        ''' Used when an instance is deserialized. All seven DataSet fields and both String fields
        ''' start as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes 23 positional parameters in Order sequence. The ten map-field arguments all share
        ''' the type Integer, so swapping two of them compiles and runs without any error. Passing
        ''' them by name avoids that mistake.
        ''' </summary>
        Public Sub New(ByVal mdsConfiguration As System.Data.DataSet, ByVal mdsMain As System.Data.DataSet, ByVal mdsLookup As System.Data.DataSet, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal mdsReconciliationSearch As System.Data.DataSet, ByVal mdsConnectionElementPaymentDetail As System.Data.DataSet, ByVal mdsConnectionCommissionPayment As System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean)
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDALResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class AutoCommissionReconciliationSave_LogicInDALResponse
        
        ''' <summary>
        ''' The Boolean result comes first at Order 0, followed by four DataSets and the Decimal.
        ''' Orders differ from the request: mdsCommissionStatement is Order 3 there but Order 1
        ''' here, because each message numbers its own members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public AutoCommissionReconciliationSave_LogicInDALResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public mdsCommissionStatement As System.Data.DataSet
        
        ''' <summary>
        ''' mdsReconciliationSearch is Order 16 in the request and Order 2 here. Matching a response
        ''' field to its request field works by name, not by position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public mdsReconciliationSearch As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public mdsConnectionElementPaymentDetail As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public mdsConnectionCommissionPayment As System.Data.DataSet
        
        ''' <summary>
        ''' The Decimal appears at Order 19 in the request and at Order 5 here, again showing that
        ''' each message numbers its members independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dCommissionDueForPeriod As Decimal
        
        ''' <summary>
        ''' Leaves the result False and every DataSet Nothing until the serializer fills them from
        ''' the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result and the five returned items in their Order sequence. DataSets are stored
        ''' by reference.
        ''' </summary>
        Public Sub New(ByVal AutoCommissionReconciliationSave_LogicInDALResult As Boolean, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal mdsReconciliationSearch As System.Data.DataSet, ByVal mdsConnectionElementPaymentDetail As System.Data.DataSet, ByVal mdsConnectionCommissionPayment As System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal)
            MyBase.New
            Me.AutoCommissionReconciliationSave_LogicInDALResult = AutoCommissionReconciliationSave_LogicInDALResult
            Me.mdsCommissionStatement = mdsCommissionStatement
            Me.mdsReconciliationSearch = mdsReconciliationSearch
            Me.mdsConnectionElementPaymentDetail = mdsConnectionElementPaymentDetail
            Me.mdsConnectionCommissionPayment = mdsConnectionCommissionPayment
            Me.dCommissionDueForPeriod = dCommissionDueForPeriod
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDAL_Commpressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AutoCommissionReconciliationSave_LogicInDAL_CommpressedRequest
        
        ''' <summary>
        ''' Compared with AutoCommissionReconciliationSave_LogicInDALRequest, this body puts a byte
        ''' array at Order 1 where that one has mdsMain. It drops mdsReconciliationSearch and the
        ''' two connection DataSets and adds bImportSuccess, leaving 21 members in Orders 0 through
        ''' 20.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public mdsConfiguration As System.Data.DataSet
        
        ''' <summary>
        ''' Marked base64Binary like the byte-array replies, so it is written as base64 text in one
        ''' element. This body gives no structure to its content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public arrData() As Byte
        
        ''' <summary>
        ''' mdsLookup and mdsCommissionStatement keep Orders 2 and 3, the same Orders they have in
        ''' the uncompressed request, so the first four positions line up apart from arrData.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public mdsLookup As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public mdsCommissionStatement As System.Data.DataSet
        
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public sSelectedNetworks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' From here on the Orders diverge from the uncompressed request. dCommissionDueForPeriod
        ''' is Order 16 here but 19 there, because the three removed DataSets no longer take
        ''' positions 16 to 18.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public dCommissionDueForPeriod As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public bIsClawback As Boolean
        
        ''' <summary>
        ''' bImportSuccess is sent at Order 18 and also appears at Order 3 in the compressed
        ''' response, so the caller sends a value and can read one back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
        Public bImportSuccess As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
        Public miPhoneNoLength As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
        Public bIsPhoneNoStartwithZero As Boolean
        
        ''' <summary>
        ''' Leaves arrData and every DataSet Nothing and each flag False until the serializer
        ''' assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes 21 positional parameters in Order sequence, with arrData second. As in the
        ''' uncompressed constructor, the ten Integer map-field arguments can be transposed without
        ''' a compile error.
        ''' </summary>
        Public Sub New(ByVal mdsConfiguration As System.Data.DataSet, ByVal arrData() As Byte, ByVal mdsLookup As System.Data.DataSet, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal bImportSuccess As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean)
            MyBase.New
            Me.mdsConfiguration = mdsConfiguration
            Me.arrData = arrData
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
            Me.dCommissionDueForPeriod = dCommissionDueForPeriod
            Me.bIsClawback = bIsClawback
            Me.bImportSuccess = bImportSuccess
            Me.miPhoneNoLength = miPhoneNoLength
            Me.bIsPhoneNoStartwithZero = bIsPhoneNoStartwithZero
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDAL_CommpressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class AutoCommissionReconciliationSave_LogicInDAL_CommpressedResponse
        
        ''' <summary>
        ''' The byte-array result comes first, then mdsCommissionStatement, dCommissionDueForPeriod
        ''' and bImportSuccess. These are the three request members that come back in this reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public mdsCommissionStatement As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dCommissionDueForPeriod As Decimal
        
        ''' <summary>
        ''' bImportSuccess here has the same name as the request member at Order 18. The caller
        ''' reads its returned value from this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bImportSuccess As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result array and the DataSet by reference and copies the two value fields, in
        ''' the same order as their Order numbers.
        ''' </summary>
        Public Sub New(ByVal AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult() As Byte, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal, ByVal bImportSuccess As Boolean)
            MyBase.New
            Me.AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult = AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult
            Me.mdsCommissionStatement = mdsCommissionStatement
            Me.dCommissionDueForPeriod = dCommissionDueForPeriod
            Me.bImportSuccess = bImportSuccess
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleProductDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SaleProductDataByteListRequest
        
        ''' <summary>
        ''' ProductID is first here, while SaleInitialDataByteListRequest puts CountryID first and
        ''' ProductID at Order 2. ProductID, CountryID and SiteID are all Integer, so a positional
        ''' constructor call copied from one class to the other would silently swap values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' This member is named DealerCode, whereas the other dealer fields in this file are named
        ''' strDealerCode. The element name follows the member name, so the two do not share a wire
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves the three Integer IDs at 0 and DealerCode Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the four members in their Order sequence 0 to 3: ProductID, CountryID, SiteID,
        ''' DealerCode.
        ''' </summary>
        Public Sub New(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String)
            MyBase.New
            Me.ProductID = ProductID
            Me.CountryID = CountryID
            Me.SiteID = SiteID
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleProductDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class SaleProductDataByteListResponse
        
        ''' <summary>
        ''' The reply is one base64Binary byte array, the same shape as the ProofReviewPendingList
        ''' reply. Only its wrapper and element names differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleProductDataByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given rather than a copy.
        ''' </summary>
        Public Sub New(ByVal SaleProductDataByteListResult() As Byte)
            MyBase.New
            Me.SaleProductDataByteListResult = SaleProductDataByteListResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleInitialDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SaleInitialDataByteListRequest
        
        ''' <summary>
        ''' CountryID leads at Order 0, then SiteID and ProductID. Compare
        ''' SaleProductDataByteListRequest, which uses the same three Integer names in a different
        ''' sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ProductID As Integer
        
        ''' <summary>
        ''' ActiveOnly defaults to False when an instance is built with the parameterless
        ''' constructor and the field is never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ActiveOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow this class's own Order sequence 0 to 4, with CountryID first and
        ''' strDealerCode last.
        ''' </summary>
        Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.CountryID = CountryID
            Me.SiteID = SiteID
            Me.ProductID = ProductID
            Me.ActiveOnly = ActiveOnly
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleInitialDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class SaleInitialDataByteListResponse
        
        ''' <summary>
        ''' A single base64Binary byte array is returned inside the SaleInitialDataByteListResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleInitialDataByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given rather than a copy.
        ''' </summary>
        Public Sub New(ByVal SaleInitialDataByteListResult() As Byte)
            MyBase.New
            Me.SaleInitialDataByteListResult = SaleInitialDataByteListResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderDataByteListRequest
        
        ''' <summary>
        ''' The smallest body in the file: one Integer at Order 0 and the dealer code String at
        ''' Order 1, wrapped in SaleOrderDataByteList.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets SaleOrderID and strDealerCode. SaleOrderID stays 0 and strDealerCode stays Nothing
        ''' when the parameterless constructor is used instead.
        ''' </summary>
        Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
End Namespace
