' Defines the request and response message shapes for a group of SOAP operations on a remote
' service: product synchronization, volume bonus dealer lists and calculation, a manager lookup,
' and several deal list queries. Each class is a WCF message contract. Its public fields become
' child elements of one wrapper element, named by the class attribute and written in the sequence
' set by each field's Order. A request pairs with the response whose wrapper name is the request's
' wrapper name plus Response. The classes hold no logic; their constructors only copy arguments
' into fields. Option Strict Off lets this file's code use late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Request body for the product synchronization call. Because IsWrapped is true, all eleven fields
''' travel inside one ProductSynchronizing element. Unlike the other classes here, it has no
''' EditorBrowsable Advanced marker, so it and its response show in IntelliSense by default.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronizing", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSynchronizingRequest
    
    ''' <summary>
    ''' No member Name is given, so the XML element name is the field name itself; renaming a field
    ''' changes what goes on the wire. Orders 0 to 10 fix the element sequence, and it must still
    ''' match what the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DSConsideredProduct As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DSProductType As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public RepositoryURL As String
    
    ''' <summary>
    ''' Date is a value type, so this element is always sent; if it is never set, it carries
    ''' Date.MinValue rather than an empty value. The spelling must stay as it stands because it is
    ''' the element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public FinacialDetailFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public Latest As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public RepositoryCode As String
    
    ''' <summary>
    ''' Like RepositoryCode and RepositoryURL, this string is Nothing unless set; no check here
    ''' requires it to be filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public DealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public SynchronizingID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public IsSynchronizeWithRRP As Boolean
    
    ''' <summary>
    ''' Last element at Order 10. An Integer left unset is sent as 0, so the service cannot tell
    ''' "not given" from zero.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iSiteID As Integer
    
    ''' <summary>
    ''' Parameterless constructor used when the message is built field by field or created during
    ''' deserialization; strings and DataSets stay Nothing, numbers 0, Booleans False.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters run in the same sequence as the Order values, so positional calls must follow
    ''' it. Each parameter has the same name as a field, so every assignment below needs Me.;
    ''' without it, the parameter would be assigned to itself and the field would keep its default.
    ''' </summary>
    Public Sub New(ByVal DSConsideredProduct As System.Data.DataSet, ByVal DSProductType As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal RepositoryURL As String, ByVal FinacialDetailFrom As Date, ByVal Latest As Boolean, ByVal RepositoryCode As String, ByVal DealerCode As String, ByVal SynchronizingID As Integer, ByVal IsSynchronizeWithRRP As Boolean, ByVal iSiteID As Integer)
        MyBase.New
        ' Only the DataSet reference is stored, so changes the caller makes to the DataSet after
        ' construction and before the call is sent end up in the message.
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

''' <summary>
''' Reply to ProductSynchronizing; the wrapper name is the request wrapper plus Response, which is
''' how the two are matched.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronizingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSynchronizingResponse
    
    ''' <summary>
    ''' Integer outcome of the call; the meaning of its values is set by the service, not by this
    ''' class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductSynchronizingResult As Integer
    
    ''' <summary>
    ''' SynchronizingID also appears in the request at Order 8 and comes back here at Order 1. A
    ''' caller should read the returned value from this field, since the service can send back a
    ''' different number than it was given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SynchronizingID As Integer
    
    ''' <summary>
    ''' Empty constructor for deserialization; both Integers start at 0 until the reply fills them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same Me. rule as the request constructor, because the parameters shadow the fields.
    ''' </summary>
    Public Sub New(ByVal ProductSynchronizingResult As Integer, ByVal SynchronizingID As Integer)
        MyBase.New
        Me.ProductSynchronizingResult = ProductSynchronizingResult
        Me.SynchronizingID = SynchronizingID
    End Sub
End Class

''' <summary>
''' Request for the dealer list call. The wrapper element name contains spaces and differs from the
''' class name; only the wrapper name goes on the wire, and the class name is local. EditorBrowsable
''' Advanced hides the class from IntelliSense unless advanced members are shown.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer list with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class VolumeBonusDealerlistwithcriteria
    
    ''' <summary>
    ''' Year and month are sent as plain Integers with no range check; a month of 13 or 0 passes
    ''' through unchanged to the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public Year As Integer
    
    ''' <summary>
    ''' The lowercase field name is the element name; renaming it to Month would change the XML and
    ''' the service would no longer see the value under that name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public month As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DealerCategoryID As Integer
    
    ''' <summary>
    ''' These IDs travel as one string. The class does no splitting or validation, so the caller
    ''' must build the string in whatever form the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealerIDs As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public AccountManagerID As Integer
    
    ''' <summary>
    ''' Same single-string treatment as DealerIDs; Nothing is allowed here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public NetworkIDs As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven parameters in Order sequence, each copied with Me. because the names shadow the
    ''' fields.
    ''' </summary>
    Public Sub New(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
        MyBase.New
        Me.Year = Year
        Me.month = month
        Me.strDealerCode = strDealerCode
        Me.DealerCategoryID = DealerCategoryID
        Me.DealerIDs = DealerIDs
        Me.AccountManagerID = AccountManagerID
        Me.NetworkIDs = NetworkIDs
    End Sub
End Class

''' <summary>
''' Response for the dealer list call, matched by the Response suffix on the wrapper name. The
''' trailing 1 in the class name only keeps it apart from the request class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer list with criteriaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class VolumeBonusDealerlistwithcriteria1
    
    ''' <summary>
    ''' XmlElementAttribute gives the result element a name that differs from the field name, with
    ''' spaces, and it applies when XmlSerializer writes or reads the message. With that serializer,
    ''' a reply element under another name would not fill this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer list with criteriaResult")>  _
    Public VolumeBonusDealerlistwithcriteriaResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result DataSet reference as given; no copy is made.
    ''' </summary>
    Public Sub New(ByVal VolumeBonusDealerlistwithcriteriaResult As System.Data.DataSet)
        MyBase.New
        Me.VolumeBonusDealerlistwithcriteriaResult = VolumeBonusDealerlistwithcriteriaResult
    End Sub
End Class

''' <summary>
''' Request for the dealer details call. Its members, Order values and types are the same as the
''' dealer list request, and only the wrapper name differs, so the two calls are told apart by that
''' name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer Details list with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class VolumeBonusDealerDetailslistwithcriteria
    
    ''' <summary>
    ''' Integers are always sent, so a Year of 0 reaches the service if the caller does not set one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public Year As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public month As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DealerCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealerIDs As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public AccountManagerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public NetworkIDs As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven parameters in Order sequence; the Me. prefix is needed because each parameter shadows
    ''' its field.
    ''' </summary>
    Public Sub New(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
        MyBase.New
        Me.Year = Year
        Me.month = month
        Me.strDealerCode = strDealerCode
        Me.DealerCategoryID = DealerCategoryID
        Me.DealerIDs = DealerIDs
        Me.AccountManagerID = AccountManagerID
        Me.NetworkIDs = NetworkIDs
    End Sub
End Class

''' <summary>
''' Response for the dealer details call, matched to the request by the Response suffix on the
''' wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer Details list with criteriaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class VolumeBonusDealerDetailslistwithcriteria1
    
    ''' <summary>
    ''' As in the dealer list response, XmlElementAttribute sets the element name with spaces for
    ''' XmlSerializer, separate from the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer Details list with criteriaResult")>  _
    Public VolumeBonusDealerDetailslistwithcriteriaResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's DataSet reference rather than a copy.
    ''' </summary>
    Public Sub New(ByVal VolumeBonusDealerDetailslistwithcriteriaResult As System.Data.DataSet)
        MyBase.New
        Me.VolumeBonusDealerDetailslistwithcriteriaResult = VolumeBonusDealerDetailslistwithcriteriaResult
    End Sub
End Class

''' <summary>
''' Request for the calculate call. Unlike the two list requests, it carries an input DataSet and
''' has no DealerCategoryID, DealerIDs or AccountManagerID fields.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus calculate with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class VolumeBonuscalculatewithcriteria
    
    ''' <summary>
    ''' The DataSet is element 0 and goes before the period fields; it is sent as whatever the
    ''' caller put in it, with no schema check here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ds As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public Year As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public month As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Last element at Order 4; a string field left unset stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public NetworkIDs As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five parameters following Order, each assigned through Me. because the names shadow the
    ''' fields.
    ''' </summary>
    Public Sub New(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal NetworkIDs As String)
        MyBase.New
        Me.ds = ds
        Me.Year = Year
        Me.month = month
        Me.strDealerCode = strDealerCode
        Me.NetworkIDs = NetworkIDs
    End Sub
End Class

''' <summary>
''' Response for the calculate call, matched by the Response suffix on its wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus calculate with criteriaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class VolumeBonuscalculatewithcriteria1
    
    ''' <summary>
    ''' Typed as Object, so the runtime type depends on what the serializer builds from the reply. A
    ''' caller must check or cast it; Option Strict Off also allows late-bound use, which fails only
    ''' at run time if a member is missing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Volume Bonus calculate with criteriaResult")>  _
    Public VolumeBonuscalculatewithcriteriaResult As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores whatever object is passed, with no type check.
    ''' </summary>
    Public Sub New(ByVal VolumeBonuscalculatewithcriteriaResult As Object)
        MyBase.New
        Me.VolumeBonuscalculatewithcriteriaResult = VolumeBonuscalculatewithcriteriaResult
    End Sub
End Class

''' <summary>
''' Request for the manager lookup, carrying only a dealer code string at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ManagerLookUpList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ManagerLookUpListRequest
    
    ''' <summary>
    ''' Sent as given; Nothing or an empty string is not rejected here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strDealerCode As String)
        MyBase.New
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for the manager lookup; the reply is a byte array, not a DataSet like most other
''' replies here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ManagerLookUpListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ManagerLookUpListResponse
    
    ''' <summary>
    ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text inside the element
    ''' and decode them back into a byte array on receipt. This class does not interpret the bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ManagerLookUpListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the array reference as given; later changes to the array by the caller are visible
    ''' through this field.
    ''' </summary>
    Public Sub New(ByVal ManagerLookUpListResult() As Byte)
        MyBase.New
        Me.ManagerLookUpListResult = ManagerLookUpListResult
    End Sub
End Class

''' <summary>
''' First of four deal list request shapes. All four share the same first eleven fields, Orders 0 to
''' 10; this one ends with FreeDeals at Order 11.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList01
    
    ''' <summary>
    ''' The dealer code is element 0 in every deal list request, so existing callers depend on it
    ''' staying first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealChannelID As Integer
    
    ''' <summary>
    ''' ChannelIDList is a string, while ChannelID and DealChannelID are Integers. All three are
    ''' sent, and nothing here checks that they agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ChannelIDList As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public UseDealerPriceToCost As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public fromSetUp As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public AllownonStaffCommission As Boolean
    
    ''' <summary>
    ''' FreeDeals at Order 11 is what separates this shape from LatestDealList02, which puts
    ''' DealsSearchText at the same position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public FreeDeals As Boolean
    
    ''' <summary>
    ''' Empty constructor; all six Booleans start False and are sent that way unless set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twelve parameters in Order sequence; a positional call that swaps two Booleans still
    ''' compiles but sends the wrong flags.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.DealID = DealID
        Me.NetworkID = NetworkID
        Me.ChannelID = ChannelID
        Me.DealChannelID = DealChannelID
        Me.ChannelIDList = ChannelIDList
        Me.Active = Active
        Me.UseDealerPriceToCost = UseDealerPriceToCost
        Me.fromSetUp = fromSetUp
        Me.iSupplierID = iSupplierID
        Me.AllownonStaffCommission = AllownonStaffCommission
        Me.FreeDeals = FreeDeals
    End Sub
End Class

''' <summary>
''' Response for LatestDealList01, matched by the Response suffix on its wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList011
    
    ''' <summary>
    ''' There is no XmlElementAttribute, so the element name is the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LatestDealList01Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the DataSet reference as given.
    ''' </summary>
    Public Sub New(ByVal LatestDealList01Result As System.Data.DataSet)
        MyBase.New
        Me.LatestDealList01Result = LatestDealList01Result
    End Sub
End Class

''' <summary>
''' Same first eleven fields as LatestDealList01, but Order 11 carries a search text string instead
''' of the FreeDeals flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList02
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ChannelIDList As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public UseDealerPriceToCost As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public fromSetUp As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public AllownonStaffCommission As Boolean
    
    ''' <summary>
    ''' Left as Nothing when not set; this class does not trim or check the text before sending.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public DealsSearchText As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Twelve parameters, the last a string rather than a Boolean, so a call written for
    ''' LatestDealList01 with a Boolean last would fail under Option Strict On but may convert
    ''' silently here.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.DealID = DealID
        Me.NetworkID = NetworkID
        Me.ChannelID = ChannelID
        Me.DealChannelID = DealChannelID
        Me.ChannelIDList = ChannelIDList
        Me.Active = Active
        Me.UseDealerPriceToCost = UseDealerPriceToCost
        Me.fromSetUp = fromSetUp
        Me.iSupplierID = iSupplierID
        Me.AllownonStaffCommission = AllownonStaffCommission
        Me.DealsSearchText = DealsSearchText
    End Sub
End Class

''' <summary>
''' Response for LatestDealList02, matched by its wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList021
    
    ''' <summary>
    ''' The result DataSet uses the field name as its element name, as in the other deal list
    ''' responses.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LatestDealList02Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LatestDealList02Result As System.Data.DataSet)
        MyBase.New
        Me.LatestDealList02Result = LatestDealList02Result
    End Sub
End Class

''' <summary>
''' The LatestDealList01 field set with one extra Integer, conDefID, appended at Order 12; the first
''' twelve elements keep their positions.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_1", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList_1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ChannelIDList As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public UseDealerPriceToCost As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public fromSetUp As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public AllownonStaffCommission As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public FreeDeals As Boolean
    
    ''' <summary>
    ''' Appended last, so the Order values of earlier fields are unchanged. It is sent as 0 when not
    ''' set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public conDefID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirteen parameters: the LatestDealList01 constructor's twelve plus conDefID at the end.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal conDefID As Integer)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.DealID = DealID
        Me.NetworkID = NetworkID
        Me.ChannelID = ChannelID
        Me.DealChannelID = DealChannelID
        Me.ChannelIDList = ChannelIDList
        Me.Active = Active
        Me.UseDealerPriceToCost = UseDealerPriceToCost
        Me.fromSetUp = fromSetUp
        Me.iSupplierID = iSupplierID
        Me.AllownonStaffCommission = AllownonStaffCommission
        Me.FreeDeals = FreeDeals
        Me.conDefID = conDefID
    End Sub
End Class

''' <summary>
''' Response for LatestDealList_1, matched by its wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_1Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList_11
    
    ''' <summary>
    ''' Holds the reply DataSet, named after the call with Result appended.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LatestDealList_1Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LatestDealList_1Result As System.Data.DataSet)
        MyBase.New
        Me.LatestDealList_1Result = LatestDealList_1Result
    End Sub
End Class

''' <summary>
''' The LatestDealList02 field set, including DealsSearchText, with conDefID added at Order 12.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_2", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList_2
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ChannelIDList As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public Active As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public UseDealerPriceToCost As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public fromSetUp As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public AllownonStaffCommission As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public DealsSearchText As String
    
    ''' <summary>
    ''' As in LatestDealList_1, this is the only field this shape adds to LatestDealList02, placed
    ''' last.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public conDefID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirteen parameters in Order sequence; DealsSearchText comes just before conDefID, so a
    ''' string and an Integer sit at the end.
    ''' </summary>
    Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal conDefID As Integer)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.DealID = DealID
        Me.NetworkID = NetworkID
        Me.ChannelID = ChannelID
        Me.DealChannelID = DealChannelID
        Me.ChannelIDList = ChannelIDList
        Me.Active = Active
        Me.UseDealerPriceToCost = UseDealerPriceToCost
        Me.fromSetUp = fromSetUp
        Me.iSupplierID = iSupplierID
        Me.AllownonStaffCommission = AllownonStaffCommission
        Me.DealsSearchText = DealsSearchText
        Me.conDefID = conDefID
    End Sub
End Class
