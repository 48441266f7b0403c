' Defines paired request and response message contracts for a SOAP service's customer,
' customer-address, customer-contact and dealer operations. A request class is filled through its
' full constructor, and WCF writes it as one wrapper element named by its WrapperName, with its
' body members as child elements in Order sequence. Each reply is read into the class whose
' WrapperName is the request's wrapper name plus "Response"; that class holds a single result,
' either a DataSet or a base64 byte array. Some requests also put a cCalritroAuthentication object
' in a SOAP header, and others carry no header at all. The classes hold no logic and share no
' state, so wrapper names, field names and Order values together fix the XML the service sees.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Reply wrapper for the CustomerList operation. DebuggerStepThrough makes the debugger step over
''' these trivial members, and EditorBrowsable Advanced can hide the class from IntelliSense lists.
''' The wire element name comes from WrapperName, not from the class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListResponse
    
    ''' <summary>
    ''' No Name is given, so the child element takes the field name. Renaming CustomerListResult
    ''' changes the expected element, and the incoming reply would no longer fill this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListResult As System.Data.DataSet
    
    ''' <summary>
    ''' Creates an empty message whose result stays Nothing until it is assigned, which allows the
    ''' reply to be filled after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's DataSet reference as given, with no copy and no check for Nothing.
    ''' </summary>
    Public Sub New(ByVal CustomerListResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListResult = CustomerListResult
    End Sub
End Class

''' <summary>
''' Request for CustomerListWithCreditTerms. Its reply class is CustomerListWithCreditTerms1,
''' because the two wrapper names differ only by the Response suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListWithCreditTerms
    
    ''' <summary>
    ''' MessageHeader places this object in the SOAP header, outside the wrapper element, so body
    ''' Order values do not apply to it. If it is left Nothing, the header carries no value.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Order sets the sequence inside the wrapper: iID at 0, then bCheckCreditTerms, then
    ''' strDealerCode. Changing a number reorders the XML the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    ''' <summary>
    ''' As a Boolean it cannot be Nothing, so it holds False whenever the parameterless constructor
    ''' is used and the field is never set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bCheckCreditTerms As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the header first and then the body members in Order sequence. They are only
    ''' stored, with no range or Nothing checks, so an iID of 0 is sent as 0.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iID = iID
        Me.bCheckCreditTerms = bCheckCreditTerms
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerListWithCreditTerms. Only WrapperName ties this class to the
''' CustomerListWithCreditTermsResponse element, so the class can be renamed without changing the
''' XML, but WrapperName cannot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListWithCreditTerms1
    
    ''' <summary>
    ''' The element name is the field name CustomerListWithCreditTermsResult, which must match the
    ''' child element in the service's reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListWithCreditTermsResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListWithCreditTermsResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListWithCreditTermsResult = CustomerListWithCreditTermsResult
    End Sub
End Class

''' <summary>
''' Same shape as CustomerListWithCreditTerms without the credit-terms flag. Because that flag is
''' absent, strDealerCode moves up to Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListHeaderOnly", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListHeaderOnlyRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' For example, with iID 42 and strDealerCode "X", the body holds an iID element containing 42
    ''' followed by a strDealerCode element containing X.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header object first, then iID and strDealerCode in body order.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iID = iID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerListHeaderOnly; it holds one DataSet in the CustomerListHeaderOnlyResult
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListHeaderOnlyResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListHeaderOnlyResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListHeaderOnlyResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListHeaderOnlyResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListHeaderOnlyResult = CustomerListHeaderOnlyResult
    End Sub
End Class

''' <summary>
''' Sends one save call as a header plus nine body members, Order 0 to 8. Seven of them are
''' DataSets, each travelling as its own element inside the RetailCustomerSaveOnce wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailCustomerSaveOnce", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailCustomerSaveOnceRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Each DataSet member is written whole, schema and rows together. A Nothing member leaves that
    ''' part of the save without data.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsCustomer As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public dsContact As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dsAddress As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public dsCustomerType As System.Data.DataSet
    
    ''' <summary>
    ''' Unlike its neighbours this field has no ds prefix. Because the field name is the element
    ''' name, it must keep this exact spelling.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ContactCommunication As System.Data.DataSet
    
    ''' <summary>
    ''' The only Integer in the body, placed at Order 5 between DataSets. It holds 0 when the
    ''' parameterless constructor is used and it is never set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iCustomerID As Integer
    
    ''' <summary>
    ''' XML names are case-sensitive, so the lowercase b in dsbank is part of the element name and
    ''' cannot be "tidied".
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public dsbank As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public dsCustomerExternalConnection As System.Data.DataSet
    
    ''' <summary>
    ''' Order 8 puts the dealer code last in this body, while in other requests it often comes
    ''' earlier. Each contract's order stands on its own.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Ten arguments: the header, then the body members in Order sequence. Seven are DataSets, so
    ''' swapping two of them still compiles but sends that data under the wrong elements.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.dsCustomer = dsCustomer
        Me.dsContact = dsContact
        Me.dsAddress = dsAddress
        Me.dsCustomerType = dsCustomerType
        Me.ContactCommunication = ContactCommunication
        Me.iCustomerID = iCustomerID
        Me.dsbank = dsbank
        Me.dsCustomerExternalConnection = dsCustomerExternalConnection
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for RetailCustomerSaveOnce; the outcome comes back as a single DataSet rather than a
''' status value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RetailCustomerSaveOnceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RetailCustomerSaveOnceResponse
    
    ''' <summary>
    ''' The reply's RetailCustomerSaveOnceResult element fills this field. The file does not define
    ''' what it contains.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public RetailCustomerSaveOnceResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RetailCustomerSaveOnceResult As System.Data.DataSet)
        MyBase.New
        Me.RetailCustomerSaveOnceResult = RetailCustomerSaveOnceResult
    End Sub
End Class

''' <summary>
''' Search criteria request with a header and fourteen body members, Order 0 to 13.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' String criteria can be Nothing or empty. The service alone decides how either affects the
    ''' search.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sFirstName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sLastName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sOrganisationName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sReference As String
    
    ''' <summary>
    ''' Active and isApproved are Booleans, so they always hold True or False. Leaving them unset
    ''' sends False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public Active As Boolean
    
    ''' <summary>
    ''' Spelled PostCode here but sPostCode in CustomerSearchSaleRequest. Each name belongs only to
    ''' its own contract, so neither can be aligned with the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public PostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public sCustomerType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public isApproved As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sAlternativeRef As String
    
    ''' <summary>
    ''' iCustomerCategoryID and iAccountManagerID are Integers. They send 0 when not set, since an
    ''' Integer cannot be Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iCustomerCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sPhone As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iAccountManagerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public sNetworkDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fifteen arguments, in header-then-Order sequence. Many neighbouring arguments share the
    ''' String type, so passing sFirstName and sLastName in swapped positions compiles silently and
    ''' swaps the search fields.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal sFirstName As String, ByVal sLastName As String, ByVal sOrganisationName As String, ByVal sReference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal isApproved As Boolean, ByVal sAlternativeRef As String, ByVal iCustomerCategoryID As Integer, ByVal sPhone As String, ByVal iAccountManagerID As Integer, ByVal sNetworkDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.sFirstName = sFirstName
        Me.sLastName = sLastName
        Me.sOrganisationName = sOrganisationName
        Me.sReference = sReference
        Me.Active = Active
        Me.PostCode = PostCode
        Me.sCustomerType = sCustomerType
        Me.strDealerCode = strDealerCode
        Me.isApproved = isApproved
        Me.sAlternativeRef = sAlternativeRef
        Me.iCustomerCategoryID = iCustomerCategoryID
        Me.sPhone = sPhone
        Me.iAccountManagerID = iAccountManagerID
        Me.sNetworkDealerCode = sNetworkDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerSearch; the matches come back as one DataSet in CustomerSearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerSearchResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchResult = CustomerSearchResult
    End Sub
End Class

''' <summary>
''' Has no MessageHeader member, so this request sends no cCalritroAuthentication header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressListCompressedRequest
    
    ''' <summary>
    ''' Order 0 and 1 put iID before strDealerCode, the same layout as the other id-plus-dealer
    ''' requests in this file.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both arguments unchanged; a Nothing dealer code is kept as Nothing.
    ''' </summary>
    Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iID = iID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Unlike the list replies above, the result arrives as a byte array rather than a DataSet. Turning
''' it into rows is up to the code that receives it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressListCompressedResponse
    
    ''' <summary>
    ''' DataType base64Binary makes the XmlSerializer read and write this array as base64 text
    ''' inside the element, instead of as separate items.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerAddressListCompressedResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerAddressListCompressedResult() As Byte)
        MyBase.New
        Me.CustomerAddressListCompressedResult = CustomerAddressListCompressedResult
    End Sub
End Class

''' <summary>
''' Adds bStatus at Order 2 to the CustomerAddressListCompressed request shape. It sends no header,
''' and its reply class is CustomerAddressListCompressedWithActiveFlag1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedWithActiveFlag", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressListCompressedWithActiveFlag
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Always sends True or False; the parameterless constructor leaves it False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bStatus As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order: iID, strDealerCode, bStatus.
    ''' </summary>
    Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean)
        MyBase.New
        Me.iID = iID
        Me.strDealerCode = strDealerCode
        Me.bStatus = bStatus
    End Sub
End Class

''' <summary>
''' Reply for CustomerAddressListCompressedWithActiveFlag. The wire element comes from WrapperName,
''' because the class name lacks the Response suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedWithActiveFlagResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressListCompressedWithActiveFlag1
    
    ''' <summary>
    ''' Uses the same base64 mapping as the other byte results, so the service's reply must carry
    ''' base64 text in this element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerAddressListCompressedWithActiveFlagResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerAddressListCompressedWithActiveFlagResult() As Byte)
        MyBase.New
        Me.CustomerAddressListCompressedWithActiveFlagResult = CustomerAddressListCompressedWithActiveFlagResult
    End Sub
End Class

''' <summary>
''' Same body as CustomerAddressListCompressedRequest, id then dealer code with no header, but under
''' the CustomerAddressByteList wrapper, so it reaches a different operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iID = iID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerAddressByteList, carrying a base64 byte array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressByteListResponse
    
    ''' <summary>
    ''' The element name CustomerAddressByteListResult must match the child element in the service's
    ''' reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerAddressByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerAddressByteListResult() As Byte)
        MyBase.New
        Me.CustomerAddressByteListResult = CustomerAddressByteListResult
    End Sub
End Class

''' <summary>
''' Extends the address byte-list request with channel and sale-order ids at Order 1 and 2, which
''' pushes strDealerCode to Order 3. It sends no header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListForSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressByteListForSaleRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    ''' <summary>
    ''' iChannelID and iSaleOrderID are Integers, so they send 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iSaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Three Integer arguments come first. Swapping iChannelID and iSaleOrderID compiles but sends
    ''' each value under the other's element.
    ''' </summary>
    Public Sub New(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iID = iID
        Me.iChannelID = iChannelID
        Me.iSaleOrderID = iSaleOrderID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerAddressByteListForSale, carrying base64 bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListForSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAddressByteListForSaleResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerAddressByteListForSaleResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerAddressByteListForSaleResult() As Byte)
        MyBase.New
        Me.CustomerAddressByteListForSaleResult = CustomerAddressByteListForSaleResult
    End Sub
End Class

''' <summary>
''' Request for customer contacts with the id-plus-dealer layout and no header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerContactListCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerContactListCompressedRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores iID and strDealerCode unchanged.
    ''' </summary>
    Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iID = iID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerContactListCompressed. The contact list arrives as base64 bytes, not as a
''' DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerContactListCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerContactListCompressedResponse
    
    ''' <summary>
    ''' The XmlElement DataType base64Binary setting controls how these bytes appear in the XML.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerContactListCompressedResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerContactListCompressedResult() As Byte)
        MyBase.New
        Me.CustomerContactListCompressedResult = CustomerContactListCompressedResult
    End Sub
End Class

''' <summary>
''' Short sale-time search request: header, then last name, postcode and dealer code at Order 0 to
''' 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchSaleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sLastName As String
    
    ''' <summary>
    ''' Spelled sPostCode in this contract. CustomerSearchRequest uses PostCode, and each must keep
    ''' its own spelling.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sPostCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' All three body arguments are Strings, so argument position alone decides which criterion
    ''' each value fills.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.sLastName = sLastName
        Me.sPostCode = sPostCode
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerSearchSale; the results come back as a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerSearchSaleResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerSearchSaleResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerSearchSaleResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerSearchSaleResult = CustomerSearchSaleResult
    End Sub
End Class

''' <summary>
''' Request with no header whose members are named CustomerID and DealerCode, not iID and
''' strDealerCode. Those names become its element names, and its reply class is
''' DealerListForSaleWithCreditTerms1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerListForSaleWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerListForSaleWithCreditTerms
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    ''' <summary>
    ''' Sends False when not set, because a Boolean cannot be Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bCheckCreditTerms As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow Order: CustomerID, bCheckCreditTerms, DealerCode.
    ''' </summary>
    Public Sub New(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
        MyBase.New
        Me.CustomerID = CustomerID
        Me.bCheckCreditTerms = bCheckCreditTerms
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for DealerListForSaleWithCreditTerms. The wire element comes from WrapperName, since the
''' class name ends in 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerListForSaleWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerListForSaleWithCreditTerms1
    
    ''' <summary>
    ''' The reply's DealerListForSaleWithCreditTermsResult element fills this DataSet. If the
    ''' element is missing, the field stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerListForSaleWithCreditTermsResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerListForSaleWithCreditTermsResult As System.Data.DataSet)
        MyBase.New
        Me.DealerListForSaleWithCreditTermsResult = DealerListForSaleWithCreditTermsResult
    End Sub
End Class
