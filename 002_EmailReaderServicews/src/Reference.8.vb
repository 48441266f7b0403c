' Defines the wrapped SOAP message contracts that WCF uses for calls to one service namespace.
' Each request class carries an operation's parameters as body members, and each response class
' carries that operation's single result, either as a byte array sent as base64 or as a DataSet.
' WCF names each wrapper element from the WrapperName in the class's MessageContract attribute and
' writes the members inside it in ascending Order, so the names and sequence on the wire come from
' those attributes and from the field names, not from the class names. Parameterless constructors
' let the serializer create an instance and then fill its fields; the other constructors only copy
' their arguments into fields and never validate, default or compute anything. Option Strict Off
' also permits late binding and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_2Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class LatestDealList_21
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LatestDealList_2Result As System.Data.DataSet
    
    '''<remarks/>
    Public Sub New()
        ' The deserializer uses this constructor to create an empty instance when the
        ' LatestDealList_2Response wrapper arrives, and then sets LatestDealList_2Result, which is
        ' Nothing until then. Like every class here, this one is marked DebuggerStepThrough, so
        ' the debugger steps over these constructors, and EditorBrowsable Advanced, which can hide
        ' the class from IntelliSense lists.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal LatestDealList_2Result As System.Data.DataSet)
        ' Wraps an existing DataSet. DataSet is a reference type, so only the reference is stored,
        ' and later changes to the caller's DataSet show through LatestDealList_2Result, and the
        ' reverse.
        MyBase.New
        ' Me. is required because the parameter has the field's name and hides it; a bare
        ' assignment would set the parameter to itself and leave the field Nothing.
        Me.LatestDealList_2Result = LatestDealList_2Result
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfbillSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfbillSearchRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iDealerCategoryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerIDs As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strSelfBillReferance As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public bShowAll As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' Without arguments, every body member keeps its language default: strDealerCode,
        ' strDealerIDs and strSelfBillReferance are Nothing, DateFrom and DateTo are Date.MinValue
        ' (1 January 0001), iDealerCategoryID is 0 and bShowAll is False. The message is built
        ' from those values unless fields are assigned afterwards.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal iDealerCategoryID As Integer, ByVal strDealerIDs As String, ByVal strSelfBillReferance As String, ByVal bShowAll As Boolean)
        ' The parameters follow the same sequence as Order 0 through 6 on the fields, so a
        ' positional call lines up with the wire order. Reordering the parameters changes what
        ' existing positional calls mean, and reordering the Order values changes the element
        ' sequence the service receives.
        MyBase.New
        Me.strDealerCode = strDealerCode
        ' DateFrom and DateTo are copied as given, and nothing here checks that DateFrom is not
        ' later than DateTo, so a reversed range reaches the service unchanged.
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        ' An Integer cannot be Nothing, so a request whose category was never set carries 0, which
        ' cannot be told apart from an explicit 0.
        Me.iDealerCategoryID = iDealerCategoryID
        ' strDealerIDs is a single String, not a list. Nothing here splits or joins it, so several
        ' IDs must already be in whatever text form the service reads.
        Me.strDealerIDs = strDealerIDs
        ' MessageBodyMember sets no Name, so the field name strSelfBillReferance is also the XML
        ' element name. Renaming the field changes the element, and the service would no longer
        ' find its value.
        Me.strSelfBillReferance = strSelfBillReferance
        Me.bShowAll = bShowAll
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfbillSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfbillSearchResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SelfbillSearchResult() As Byte
    
    '''<remarks/>
    Public Sub New()
        ' SelfbillSearchResult stays Nothing until the deserializer fills it from the
        ' SelfbillSearchResponse wrapper, so check for Nothing before using the bytes.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal SelfbillSearchResult() As Byte)
        ' Arrays are reference types, so the field shares the caller's array rather than holding a
        ' copy, and writes to that array afterwards change what this response holds.
        MyBase.New
        ' These bytes travel as base64 text inside the result element, which takes four characters
        ' for every three bytes; for example, 300 bytes become 400 characters on the wire.
        Me.SelfbillSearchResult = SelfbillSearchResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithDealerIds", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchSelfInvoicesForPeriodWithDealerIds
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public CutOffDate As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IgnoreDate As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DealerCategoryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealerIDs As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public CalledFromSelfBill As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public WithoutSourceTables As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor, CutOffDate is Date.MinValue, IgnoreDate and both later flags are
        ' False, DealerCategoryID is 0, and both strings are Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean)
        ' The parameter order matches Order 0 to 6. CutOffDate and IgnoreDate are separate
        ' members, so the CutOffDate value is still sent when IgnoreDate is True.
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.CutOffDate = CutOffDate
        Me.IgnoreDate = IgnoreDate
        ' These element names carry no i or str prefix, unlike the matching members of
        ' SelfbillSearchRequest. Each class must keep the names its own operation expects, so the
        ' two should not be harmonised.
        Me.DealerCategoryID = DealerCategoryID
        Me.DealerIDs = DealerIDs
        ' Both flags are copied straight through, and nothing here combines or checks them, so any
        ' pairing of CalledFromSelfBill and WithoutSourceTables reaches the service.
        Me.CalledFromSelfBill = CalledFromSelfBill
        Me.WithoutSourceTables = WithoutSourceTables
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithDealerIdsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchSelfInvoicesForPeriodWithDealerIds1
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SearchSelfInvoicesForPeriodWithDealerIdsResult() As Byte
    
    '''<remarks/>
    Public Sub New()
        ' The deserializer fills this instance from the
        ' SearchSelfInvoicesForPeriodWithDealerIdsResponse wrapper. The class name ends in 1 while
        ' the wire name ends in Response, and only the attribute value decides which reply binds
        ' here.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal SearchSelfInvoicesForPeriodWithDealerIdsResult() As Byte)
        ' Accepts Nothing or an empty array without complaint; neither is rejected or replaced.
        MyBase.New
        Me.SearchSelfInvoicesForPeriodWithDealerIdsResult = SearchSelfInvoicesForPeriodWithDealerIdsResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithRange", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchSelfInvoicesForPeriodWithRange
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public CutOffDate As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IgnoreDate As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DealerCategoryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealerIDs As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public CalledFromSelfBill As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public WithoutSourceTables As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strGreaterThan As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strLessThan As String
    
    '''<remarks/>
    Public Sub New()
        ' Holds the same seven leading members as SearchSelfInvoicesForPeriodWithDealerIds at
        ' Order 0 to 6, plus strGreaterThan and strLessThan at Order 7 and 8. With this
        ' constructor, both of those bounds start as Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal strGreaterThan As String, ByVal strLessThan As String)
        ' Takes nine arguments in Order sequence. Code that builds this request from the DealerIds
        ' request's values must add the two extra strings last.
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.CutOffDate = CutOffDate
        Me.IgnoreDate = IgnoreDate
        Me.DealerCategoryID = DealerCategoryID
        Me.DealerIDs = DealerIDs
        Me.CalledFromSelfBill = CalledFromSelfBill
        Me.WithoutSourceTables = WithoutSourceTables
        ' strGreaterThan and strLessThan are plain strings, not numbers or dates. Nothing here
        ' parses them or compares them with each other, so passing "100" and "50" sends exactly
        ' "100" and "50".
        Me.strGreaterThan = strGreaterThan
        Me.strLessThan = strLessThan
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithRangeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchSelfInvoicesForPeriodWithRange1
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SearchSelfInvoicesForPeriodWithRangeResult() As Byte
    
    '''<remarks/>
    Public Sub New()
        ' This is the reply contract for the WithRange request. It binds on the
        ' SearchSelfInvoicesForPeriodWithRangeResponse wrapper name together with the namespace,
        ' so changing either value in the attribute stops the reply from binding to this class.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal SearchSelfInvoicesForPeriodWithRangeResult() As Byte)
        MyBase.New
        ' Only the reference is stored. A caller that reuses its buffer for another call will see
        ' this field change as well.
        Me.SearchSelfInvoicesForPeriodWithRangeResult = SearchSelfInvoicesForPeriodWithRangeResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForFreeTextOnlyWithDealerIds", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchSelfInvoicesForFreeTextOnlyWithDealerIds
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DealerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerList As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DealerCategoryID As Integer
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor, DealerID and DealerCategoryID are 0 and strDealerCode and
        ' DealerList are Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal DealerList As String, ByVal DealerCategoryID As Integer)
        ' Takes four arguments in Order 0 to 3. Unlike the period searches, this request has no
        ' date or Boolean member.
        MyBase.New
        Me.strDealerCode = strDealerCode
        ' DealerID and DealerList are set independently, so both can carry values in the same
        ' request, and nothing here chooses between them.
        Me.DealerID = DealerID
        Me.DealerList = DealerList
        Me.DealerCategoryID = DealerCategoryID
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchSelfInvoicesForFreeTextOnlyWithDealerIds1
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult As System.Data.DataSet
    
    '''<remarks/>
    Public Sub New()
        ' Unlike the neighbouring searches, this reply carries a DataSet rather than bytes. It is
        ' read through DataSet's own XML support and arrives as tables and rows.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult As System.Data.DataSet)
        ' The DataSet is stored by reference, so clearing or disposing it elsewhere affects this
        ' result as well.
        MyBase.New
        Me.SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult = SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsFromSelfBill", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfBillCommissionStatmentDetailsFromSelfBill
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public CutOffDate As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ignore As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerList As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public CalledFromSelfBill As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bInvoiceAF As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public bGenerateSB As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor, strDealerCode and strDealerList are Nothing, CutOffDate is
        ' Date.MinValue and all four Boolean members are False.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal bGenerateSB As Boolean)
        ' The argument order mirrors Order 0 to 6. Four of the seven parameters are Booleans
        ' (ignore, CalledFromSelfBill, bInvoiceAF, bGenerateSB), so a positional call that swaps
        ' two of them still compiles and sends the flags in the wrong places.
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.CutOffDate = CutOffDate
        ' The element on the wire is named exactly ignore, because the field name is used as is.
        Me.ignore = ignore
        Me.strDealerList = strDealerList
        Me.CalledFromSelfBill = CalledFromSelfBill
        Me.bInvoiceAF = bInvoiceAF
        Me.bGenerateSB = bGenerateSB
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SelfBillCommissionStatmentDetailsFromSelfBillResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SelfBillCommissionStatmentDetailsFromSelfBill1
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SelfBillCommissionStatmentDetailsFromSelfBillResult() As Byte
    
    '''<remarks/>
    Public Sub New()
        ' The reply wrapper is SelfBillCommissionStatmentDetailsFromSelfBillResponse. The request
        ' class already uses the plain operation name, so this class needs a different one, and
        ' the wrapper string, not the class name, is what matches the reply.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal SelfBillCommissionStatmentDetailsFromSelfBillResult() As Byte)
        MyBase.New
        ' Stores the caller's array reference without a copy or a length check.
        Me.SelfBillCommissionStatmentDetailsFromSelfBillResult = SelfBillCommissionStatmentDetailsFromSelfBillResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnReceiveOpenSelectedCompressedRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public GetCustomerInfo As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public GetInvoiceData As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public InvoiceID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public GetSaleData As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor, SaleOrderID and InvoiceID start at 0, all three Get flags are
        ' False and strDealerCode is Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String)
        ' The parameters interleave IDs and flags: SaleOrderID, GetCustomerInfo, GetInvoiceData,
        ' InvoiceID, GetSaleData, then strDealerCode. Here the dealer code is at Order 5 rather
        ' than Order 0 as in the search requests, so code shared across requests cannot assume
        ' where it sits.
        MyBase.New
        Me.SaleOrderID = SaleOrderID
        Me.GetCustomerInfo = GetCustomerInfo
        Me.GetInvoiceData = GetInvoiceData
        ' InvoiceID is sent whatever GetInvoiceData holds, and the reverse also holds; the two are
        ' not tied together here.
        Me.InvoiceID = InvoiceID
        Me.GetSaleData = GetSaleData
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnReceiveOpenSelectedCompressedResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerReturnReceiveOpenSelectedCompressedResult() As Byte
    
    '''<remarks/>
    Public Sub New()
        ' The result is filled from the DealerReturnReceiveOpenSelectedCompressedResponse wrapper.
        ' DataType base64Binary on XmlElementAttribute marks the array explicitly as base64 binary
        ' content for XML serialization.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal DealerReturnReceiveOpenSelectedCompressedResult() As Byte)
        MyBase.New
        ' Nothing is checked; an empty array or Nothing is stored as given.
        Me.DealerReturnReceiveOpenSelectedCompressedResult = DealerReturnReceiveOpenSelectedCompressedResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnDeatailSelectWithDealerInfo", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnDeatailSelectWithDealerInfoRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iDealerReturnID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iDealerReturnDetailID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bAuthorisedOnly As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iDealerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor, iDealerReturnID, iDealerReturnDetailID and iDealerID start at 0,
        ' bAuthorisedOnly is False and strDealerCode is Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal iDealerID As Integer, ByVal strDealerCode As String)
        ' iDealerReturnID, iDealerReturnDetailID and iDealerID are all Integer, so swapping two of
        ' them in a positional call compiles and sends the wrong IDs. bAuthorisedOnly sits between
        ' the detail ID and the dealer ID.
        MyBase.New
        Me.iDealerReturnID = iDealerReturnID
        Me.iDealerReturnDetailID = iDealerReturnDetailID
        Me.bAuthorisedOnly = bAuthorisedOnly
        Me.iDealerID = iDealerID
        ' strDealerCode comes last, at Order 4.
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnDeatailSelectWithDealerInfoResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnDeatailSelectWithDealerInfoResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerReturnDeatailSelectWithDealerInfoResult() As Byte
    
    '''<remarks/>
    Public Sub New()
        ' The wrapper string DealerReturnDeatailSelectWithDealerInfoResponse must match the
        ' service's reply element exactly, so keep it spelled as written.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal DealerReturnDeatailSelectWithDealerInfoResult() As Byte)
        MyBase.New
        Me.DealerReturnDeatailSelectWithDealerInfoResult = DealerReturnDeatailSelectWithDealerInfoResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedForNewDealerReturn", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnReceiveOpenSelectedForNewDealerReturn
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerReturnID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bGetCustomerData As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bGetSaleData As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor, DealerReturnID starts at 0, bGetCustomerData and bGetSaleData are
        ' False and strDealerCode is Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal DealerReturnID As Integer, ByVal bGetCustomerData As Boolean, ByVal bGetSaleData As Boolean, ByVal strDealerCode As String)
        ' Unlike DealerReturnReceiveOpenSelectedCompressedRequest, this request uses b-prefixed
        ' flag names and has no invoice members. The names are element names, so each request
        ' keeps its own spelling.
        MyBase.New
        Me.DealerReturnID = DealerReturnID
        Me.bGetCustomerData = bGetCustomerData
        Me.bGetSaleData = bGetSaleData
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedForNewDealerReturnResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnReceiveOpenSelectedForNewDealerReturn1
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerReturnReceiveOpenSelectedForNewDealerReturnResult As System.Data.DataSet
    
    '''<remarks/>
    Public Sub New()
        ' The deserializer sets the DataSet reply; until then the field is Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal DealerReturnReceiveOpenSelectedForNewDealerReturnResult As System.Data.DataSet)
        ' Stores the DataSet reference as given, without cloning it.
        MyBase.New
        Me.DealerReturnReceiveOpenSelectedForNewDealerReturnResult = DealerReturnReceiveOpenSelectedForNewDealerReturnResult
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnWithTransactionByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveDealerReturnWithTransactionByteRequest
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsByteChanges() As Byte
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor, dsByteChanges and strDealerCode are both Nothing, so no payload
        ' bytes are present until dsByteChanges is assigned.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String)
        ' Unlike the other byte members, this array travels to the service. It goes as base64 at
        ' Order 0, ahead of strDealerCode at Order 1; for example, a 3,000-byte array becomes
        ' 4,000 base64 characters.
        MyBase.New
        ' The array is not copied, so changing the caller's array after building the request but
        ' before the call changes what is sent.
        Me.dsByteChanges = dsByteChanges
        Me.strDealerCode = strDealerCode
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnWithTransactionByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveDealerReturnWithTransactionByteResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaveDealerReturnWithTransactionByteResult() As Byte
    
    '''<remarks/>
    Public Sub New()
        ' SaveDealerReturnWithTransactionByteResult is Nothing until a reply is read into it from
        ' the SaveDealerReturnWithTransactionByteResponse wrapper.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal SaveDealerReturnWithTransactionByteResult() As Byte)
        MyBase.New
        Me.SaveDealerReturnWithTransactionByteResult = SaveDealerReturnWithTransactionByteResult
    End Sub
End Class
