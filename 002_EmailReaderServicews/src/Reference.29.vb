' Defines the request and reply message shapes for a group of remote operations in one SOAP
' service namespace: customer searches and lists, site channel and site location lists, a despatch
' status update, and product and download schedule lists. Each request class holds the caller's
' parameters as ordered body members inside a wrapper element named after the operation. Some
' request classes also carry an authentication object as a message header. Each matching reply
' class holds at most one result field, usually a DataSet, inside a wrapper whose name ends in
' Response. A caller fills a request through its field-setting constructor, the service model
' writes it out, and the reply is read back into the paired class. The classes hold no logic
' beyond field assignment, so the attribute values (wrapper names, namespace and Order numbers)
' are what must agree with the remote contract.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Request for the customer search with credit terms. Because IsWrapped is true, the three body
''' fields are written inside one element named by WrapperName in the given namespace. The
''' authentication object travels separately as a SOAP header, outside that wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchSaleForIDWithCreditTerms
    
    ''' <summary>
    ''' Marked as a message header rather than a body member, so it is serialized into the SOAP
    ''' header block. It takes no part in the Order sequence of the body fields below.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Order 0 puts CustomerID first in the wrapper. For example, New(auth, 42, True, code)
    ''' produces the body sequence CustomerID 42, then bCheckCreditTerms true, then strDealerCode.
    ''' Renumbering these attributes changes the sequence the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bCheckCreditTerms As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its language default: Nothing for the header and dealer code, 0 for
    ''' CustomerID, False for the flag. A serializer can therefore create the object first and
    ''' assign fields afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name. The Me qualifier is required because
    ''' each parameter shadows its field. Without it, every line would assign a parameter to itself
    ''' and the fields would stay at their defaults.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.bCheckCreditTerms = bCheckCreditTerms
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the credit-terms customer search. The class name ends in 1 while WrapperName ends in
''' Response, so the reply element is matched by WrapperName, not by the class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchSaleForIDWithCreditTerms1
    
    ''' <summary>
    ''' The entire result arrives as one DataSet. The tables and columns inside it are defined by
    ''' what the service returns, not by anything declared here, so readers should check that a
    ''' table exists before indexing into it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchSaleForIDWithCreditTermsResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference without copying it, so the caller and this object share
    ''' one DataSet instance.
    ''' </summary>
    Public Sub New(ByVal CustomerSearchSaleForIDWithCreditTermsResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchSaleForIDWithCreditTermsResult = CustomerSearchSaleForIDWithCreditTermsResult
    End Sub
End Class

''' <summary>
''' This request declares no header member, so it goes out without cCalritroAuthentication,
''' unlike the customer list and search requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerTypeListOverRide", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerTypeListOverRide
    
    ''' <summary>
    ''' The field name becomes the element name on the wire. Renaming CurtomerID changes the element
    ''' the service receives, even though the constructor parameter keeps the same name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CurtomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order matches body Order: the ID is first and the dealer code second.
    ''' </summary>
    Public Sub New(ByVal CurtomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.CurtomerID = CurtomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the type list override request. It follows the same single-DataSet shape as the other
''' list replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerTypeListOverRideResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerTypeListOverRide1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerTypeListOverRideResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerTypeListOverRideResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerTypeListOverRideResult = CustomerTypeListOverRideResult
    End Sub
End Class

''' <summary>
''' Here the class name carries a Request suffix while WrapperName drops it, so the element on the
''' wire is CustomerListForEmailing. Across this file the class suffixes vary (Request, 1, or none),
''' but only WrapperName decides the wire name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForEmailing", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListForEmailingRequest
    
    ''' <summary>
    ''' Sent as a header, just like the credit-terms search, so an authentication object built once
    ''' can be reused across these request types.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    ''' <summary>
    ''' EmailTypeID sits at Order 1, between CustomerID and strDealerCode. Inserting a new body
    ''' member would mean renumbering the members that follow it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public EmailTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order mirrors body Order after the header argument. For example, New(auth, 7, 3,
    ''' code) sends CustomerID 7, then EmailTypeID 3, then the dealer code.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.EmailTypeID = EmailTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the emailing customer list. Here the class name and WrapperName both end in Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForEmailingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListForEmailingResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListForEmailingResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListForEmailingResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListForEmailingResult = CustomerListForEmailingResult
    End Sub
End Class

''' <summary>
''' Request for the full customer list. It has the same header and two body fields as
''' CustomerListAllWithoutAddressesRequest, but a different wrapper, so an instance of one cannot
''' stand in for the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAll", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllRequest
    
    ''' <summary>
    ''' Authentication header for the full customer list. It is carried outside the body wrapper.
    ''' </summary>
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
    ''' Assigns the header and both body fields. Passing Nothing for strDealerCode leaves that field
    ''' at Nothing, the same state the parameterless constructor leaves it in.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the full customer list request, holding one DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListAllResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListAllResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListAllResult = CustomerListAllResult
    End Sub
End Class

''' <summary>
''' This request has the same header and the same three body fields in the same order as
''' CustomerSearchSaleForIDWithCreditTerms. Only the wrapper name differs, and that name alone
''' decides which remote operation the message is routed to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithCreditCheck", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllWithCreditCheck
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    ''' <summary>
    ''' Boolean body member at Order 1. The parameterless constructor leaves it False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bCheckCreditTerms As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Uses the same argument order as the credit-terms search constructor: header, ID, flag,
    ''' dealer code.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.bCheckCreditTerms = bCheckCreditTerms
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for the credit-check list. The class ends in 1 while WrapperName ends in Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithCreditCheckResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllWithCreditCheck1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListAllWithCreditCheckResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListAllWithCreditCheckResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListAllWithCreditCheckResult = CustomerListAllWithCreditCheckResult
    End Sub
End Class

''' <summary>
''' Request for the customer list without addresses. It carries a header plus CustomerID and
''' strDealerCode at Orders 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithoutAddresses", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllWithoutAddressesRequest
    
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
    ''' Copies all three arguments into the fields of the same name, using Me to get past the
    ''' parameter shadowing.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply holding the address-free customer list as a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithoutAddressesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListAllWithoutAddressesResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListAllWithoutAddressesResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListAllWithoutAddressesResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListAllWithoutAddressesResult = CustomerListAllWithoutAddressesResult
    End Sub
End Class

''' <summary>
''' Site channel list request with no header member. All four values travel in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AllSiteChannelList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AllSiteChannelList
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iChannelID As Integer
    
    ''' <summary>
    ''' Here strDealerCode is at Order 2 and another member follows it, so the dealer code is not
    ''' the last body element in this request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Sent as an integer. The code here gives no meaning to any particular value, and the
    ''' parameterless constructor leaves it at 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iAllChannel As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows body Order. For example, New(1, 2, code, 0) sends iSiteID 1, then
    ''' iChannelID 2, then the dealer code, then iAllChannel 0.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iChannelID = iChannelID
        Me.strDealerCode = strDealerCode
        Me.iAllChannel = iAllChannel
    End Sub
End Class

''' <summary>
''' Reply to the site channel list, with the usual single DataSet result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AllSiteChannelListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AllSiteChannelList1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public AllSiteChannelListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AllSiteChannelListResult As System.Data.DataSet)
        MyBase.New
        Me.AllSiteChannelListResult = AllSiteChannelListResult
    End Sub
End Class

''' <summary>
''' Site location list request filtered by four boolean options. It sends no header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SiteLocationListByOption", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SiteLocationListByOption
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' Each of the four flags is its own boolean element, at Orders 1 to 4. With the parameterless
    ''' constructor all four are False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bActiveOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bDefaultOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public bDefaultReturnOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public bSaleOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The four Boolean parameters sit side by side, so swapping two of them still compiles. For
    ''' example, New(5, True, False, False, True, code) sends bActiveOnly and bSaleOnly as true and
    ''' the two default flags as false.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.bActiveOnly = bActiveOnly
        Me.bDefaultOnly = bDefaultOnly
        Me.bDefaultReturnOnly = bDefaultReturnOnly
        Me.bSaleOnly = bSaleOnly
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply to the site location query, holding one DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SiteLocationListByOptionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SiteLocationListByOption1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteLocationListByOptionResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SiteLocationListByOptionResult As System.Data.DataSet)
        MyBase.New
        Me.SiteLocationListByOptionResult = SiteLocationListByOptionResult
    End Sub
End Class

''' <summary>
''' Update request that sends a DataSet of changes together with a status ID. It declares no header
''' member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchStatusUpdateCustomerReceived", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchStatusUpdateCustomerReceived
    
    ''' <summary>
    ''' A DataSet can travel in the body as well as in replies. The field holds a reference, so
    ''' edits made to the same DataSet before the message is written are included in what is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iDespatchStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference, the status ID and the dealer code in body Order 0, 1, 2.
    ''' </summary>
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.iDespatchStatusID = iDespatchStatusID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' This reply declares no body members, so its wrapper element is empty. A caller learns only
''' whether the call completed or raised a fault.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchStatusUpdateCustomerReceivedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DespatchStatusUpdateCustomerReceived1
    
    ''' <summary>
    ''' The only constructor, since there is no field to fill.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Product-by-type request. It sends the type ID first and the dealer code second, with no header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductByTypeByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductByTypeByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iProductTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal iProductTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iProductTypeID = iProductTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply whose result is raw bytes rather than a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductByTypeByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductByTypeByteListResponse
    
    ''' <summary>
    ''' Under XmlSerializer formatting, the base64Binary data type makes the byte array travel as
    ''' base64 text inside one element. The field is Nothing until a reply or the constructor sets
    ''' it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductByTypeByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference itself. Later changes to the caller's array show through this
    ''' field.
    ''' </summary>
    Public Sub New(ByVal ProductByTypeByteListResult() As Byte)
        MyBase.New
        Me.ProductByTypeByteListResult = ProductByTypeByteListResult
    End Sub
End Class

''' <summary>
''' Schedule list request keyed by a date-time value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListForDate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductDownLoadScheduleListForDate
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing. The parameterless constructor leaves it at
    ''' Date.MinValue, and its Kind (local, UTC or unspecified) affects how the value is written as
    ''' an XML date-time.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ScheduleDateTime As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the date and the dealer code in body Order 0 and 1.
    ''' </summary>
    Public Sub New(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String)
        MyBase.New
        Me.ScheduleDateTime = ScheduleDateTime
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for the date-based schedule list, as a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListForDateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductDownLoadScheduleListForDate1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductDownLoadScheduleListForDateResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ProductDownLoadScheduleListForDateResult As System.Data.DataSet)
        MyBase.New
        Me.ProductDownLoadScheduleListForDateResult = ProductDownLoadScheduleListForDateResult
    End Sub
End Class

''' <summary>
''' Schedule list request keyed by a schedule ID instead of a date. Its wrapper drops the Request
''' suffix that the class name carries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductDownLoadScheduleListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iProductDownLoadScheduleID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the schedule ID and the dealer code into the matching fields.
    ''' </summary>
    Public Sub New(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iProductDownLoadScheduleID = iProductDownLoadScheduleID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for the ID-based schedule list, as a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductDownLoadScheduleListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductDownLoadScheduleListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ProductDownLoadScheduleListResult As System.Data.DataSet)
        MyBase.New
        Me.ProductDownLoadScheduleListResult = ProductDownLoadScheduleListResult
    End Sub
End Class

''' <summary>
''' Product category list request with five body fields and no header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleActiveList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductCategoryTangibleActiveList
    
    ''' <summary>
    ''' SupplierID, CountryID and ProductCategoryID are all Integer at Orders 0 to 2. All three
    ''' default to 0 when the parameterless constructor is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductCategoryID As Integer
    
    ''' <summary>
    ''' strDealerCode is at Order 3 with bActive after it, so here too the dealer code is not the
    ''' last element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public bActive As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The three leading Integer parameters share a type, so transposed arguments compile silently.
    ''' For example, New(10, 20, 30, code, True) sends SupplierID 10, CountryID 20 and
    ''' ProductCategoryID 30.
    ''' </summary>
    Public Sub New(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean)
        MyBase.New
        Me.SupplierID = SupplierID
        Me.CountryID = CountryID
        Me.ProductCategoryID = ProductCategoryID
        Me.strDealerCode = strDealerCode
        Me.bActive = bActive
    End Sub
End Class

''' <summary>
''' Reply for the product category list. The class ends in 1 while the wrapper ends in Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleActiveListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductCategoryTangibleActiveList1
    
    ''' <summary>
    ''' Holds the category list as one DataSet. It stays Nothing until a reply or the constructor
    ''' assigns it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductCategoryTangibleActiveListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ProductCategoryTangibleActiveListResult As System.Data.DataSet)
        MyBase.New
        Me.ProductCategoryTangibleActiveListResult = ProductCategoryTangibleActiveListResult
    End Sub
End Class
