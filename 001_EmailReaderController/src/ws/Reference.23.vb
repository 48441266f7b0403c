' Defines the message contracts for a SOAP service. Each class is either one request, with a body
' and sometimes a header, or one reply. Wrapper element names pair them: a reply's wrapper is its
' request's wrapper name plus Response. Requests carry dealer codes, numeric identifiers, search
' filters or whole DataSets to save. Each reply holds a single result member, either a DataSet or
' a byte array written as base64 text. Some requests declare a cCalritroAuthentication header and
' others do not, and each constructor takes its arguments in header-then-Order sequence.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' IsWrapped nests the body members inside one element named by WrapperName, in the shared
    ''' wrapper namespace. Changing WrapperName or WrapperNamespace therefore changes the XML on the
    ''' wire. DebuggerStepThrough makes the debugger step over these constructors, and
    ''' EditorBrowsable Advanced can hide the class from default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllLookupDataDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerAllLookupDataDataLoadRequest
        
        ''' <summary>
        ''' MessageHeaderAttribute sends this field as a SOAP header, outside the wrapper element,
        ''' so it does not take part in the body Order numbering. The parameterless constructor
        ''' leaves it Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' This is the only body member, and Order 0 places it first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The parameterless constructor leaves every member at its default so a deserializer can
        ''' create the object first and fill its fields afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored as given, with no checks, so a Nothing dealer code or a
        ''' Nothing authentication object stays Nothing in the message.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the reply partner of DealerAllLookupDataDataLoadRequest, matched by its wrapper name
    ''' plus Response. Like every reply class in this file, it declares no header member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllLookupDataDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerAllLookupDataDataLoadResponse
        
        ''' <summary>
        ''' The whole reply body is this one DataSet. It stays Nothing until a constructor or the
        ''' deserializer sets it, so readers must allow for Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerAllLookupDataDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor stores a reference to the DataSet passed in, not a copy, so later
        ''' changes to that DataSet show through this field.
        ''' </summary>
        Public Sub New(ByVal DealerAllLookupDataDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.DealerAllLookupDataDataLoadResult = DealerAllLookupDataDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same wrapper pattern as the lookup request but two body members. The Order
    ''' values, not the declaration order, decide that the integer goes before the dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerAllDataLoadRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so a request built with the parameterless constructor
        ''' carries 0 here unless the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public miDealerID As Integer
        
        ''' <summary>
        ''' Order 1 places this after miDealerID. Swapping the two Order values would swap the
        ''' element order inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters run header first, then body members in Order sequence. Adding a member
        ''' changes this signature, and every positional call must change with it.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal miDealerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.miDealerID = miDealerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the reply for DealerAllDataLoad and returns a DataSet, while the Byte variant below
    ''' returns raw bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerAllDataLoadResponse
        
        ''' <summary>
        ''' This is the single body element of the reply. It is Nothing until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerAllDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DealerAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.DealerAllDataLoadResult = DealerAllDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike DealerAllDataLoadRequest, this contract declares no cCalritroAuthentication header,
    ''' so no authentication object travels with it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerAllDataLoadByteRequest
        
        ''' <summary>
        ''' This request uses the same member names and Order values as DealerAllDataLoadRequest, so
        ''' the body elements appear in the same sequence under a different wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public miDealerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Without a header member, a default-built instance differs from a filled one only in
        ''' miDealerID being 0 and strDealerCode being Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Because there is no header, this constructor takes only the two body values, in Order
        ''' sequence.
        ''' </summary>
        Public Sub New(ByVal miDealerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.miDealerID = miDealerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply carries bytes instead of a DataSet, so any structure inside the array must be
    ''' interpreted by whatever reads it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerAllDataLoadByteResponse
        
        ''' <summary>
        ''' XmlElementAttribute with DataType base64Binary tells XmlSerializer to write this byte
        ''' array as base64 text. The attribute matters when XmlSerializer is the formatter handling
        ''' the contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerAllDataLoadByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor stores the caller's array itself, not a copy. Writing into that array
        ''' later changes the bytes this object holds.
        ''' </summary>
        Public Sub New(ByVal DealerAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.DealerAllDataLoadByteResult = DealerAllDataLoadByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name lacks the Request suffix, and its reply class is
    ''' GetCustomerLatestContractEndDateWithConnection1. Match the two by WrapperName rather than by
    ''' class name. This request declares no authentication header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerLatestContractEndDateWithConnection", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetCustomerLatestContractEndDateWithConnection
        
        ''' <summary>
        ''' The five body members use Order 0 to 4 in declaration order: intCustomerID, PhoneNumber,
        ''' dealerCode, ConnectionID, NetworkID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public intCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dealerCode As String
        
        ''' <summary>
        ''' ConnectionID and NetworkID are Integers, so an unset instance sends 0 for both, not an
        ''' absent value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public NetworkID As Integer
        
        ''' <summary>
        ''' The parameterless constructor leaves three Integers at 0 and two Strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New(12, Nothing, "D1", 3, 4) gives intCustomerID 12, PhoneNumber Nothing,
        ''' dealerCode "D1", ConnectionID 3 and NetworkID 4. They reach the wrapper in that order.
        ''' </summary>
        Public Sub New(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer)
            MyBase.New
            Me.intCustomerID = intCustomerID
            Me.PhoneNumber = PhoneNumber
            Me.dealerCode = dealerCode
            Me.ConnectionID = ConnectionID
            Me.NetworkID = NetworkID
        End Sub
    End Class
    
    ''' <summary>
    ''' Each attribute sits in its own bracket block here, which means the same in VB as one
    ''' comma-separated list. The suffix 1 only keeps this class name apart from the request class,
    ''' and the wrapper name ending in Response marks it as the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerLatestContractEndDateWithConnectionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetCustomerLatestContractEndDateWithConnection1
        
        ''' <summary>
        ''' This is the only body member of the reply, a DataSet that stays Nothing until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GetCustomerLatestContractEndDateWithConnectionResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor keeps the DataSet reference as passed.
        ''' </summary>
        Public Sub New(ByVal GetCustomerLatestContractEndDateWithConnectionResult As System.Data.DataSet)
            MyBase.New
            Me.GetCustomerLatestContractEndDateWithConnectionResult = GetCustomerLatestContractEndDateWithConnectionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has three body members and no authentication header, unlike CustomerListRequest
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerInitialByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerInitialByteListRequest
        
        ''' <summary>
        ''' iCustomerID and iEmployeeID take Order 0 and 1, so both integers come before the dealer
        ''' code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The three arguments map one to one onto Order 0, 1 and 2.
        ''' </summary>
        Public Sub New(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.iEmployeeID = iEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply for CustomerInitialByteList returns a byte array rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerInitialByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerInitialByteListResponse
        
        ''' <summary>
        ''' The byte array is written as base64 text under XmlSerializer, like the other byte
        ''' results in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerInitialByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor stores the array reference directly, with no copy.
        ''' </summary>
        Public Sub New(ByVal CustomerInitialByteListResult() As Byte)
            MyBase.New
            Me.CustomerInitialByteListResult = CustomerInitialByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries the authentication header plus two body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerListRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' iID is the first body element at Order 0. As an Integer it is 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters are header, then iID, then strDealerCode, matching the Order values.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the reply for CustomerList, and its wrapper name is the request's wrapper name plus
    ''' Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerListResponse
        
        ''' <summary>
        ''' The result DataSet is Nothing until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListResult = CustomerListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name lacks the Request suffix, and its reply is CustomerListWithCreditTerms1. It
    ''' keeps the authentication header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerListWithCreditTerms
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer
        
        ''' <summary>
        ''' The Boolean sits between iID and strDealerCode at Order 1. Left unset, it carries False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four parameters put the header first, then Order 0, 1 and 2.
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
    ''' The suffix 1 only separates this reply class name from the request class. Its wrapper ends
    ''' in Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerListWithCreditTerms1
        
        ''' <summary>
        ''' This is the single DataSet result of the reply.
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
    ''' This request has the same header and body members, with the same Order values, as
    ''' CustomerListRequest. On the wire it differs only in its wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListHeaderOnly", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerListHeaderOnlyRequest
        
        ''' <summary>
        ''' The header is filled only through this field or the four-argument constructor. The
        ''' parameterless constructor leaves it Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor keeps the same argument order as CustomerListRequest, so the two can be
        ''' built from the same values.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the reply for CustomerListHeaderOnly and carries one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListHeaderOnlyResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerListHeaderOnlyResponse
        
        ''' <summary>
        ''' The result DataSet is Nothing until set.
        ''' </summary>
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
    ''' This request carries the largest body in the file: nine body members plus the authentication
    ''' header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailCustomerSaveOnce", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RetailCustomerSaveOnceRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Seven of the nine body members are DataSets. Each travels as its own element inside the
        ''' wrapper, so the message grows with every table they hold.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsCustomer As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsContact As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsAddress As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dsCustomerType As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public ContactCommunication As System.Data.DataSet
        
        ''' <summary>
        ''' iCustomerID is the only Integer among the DataSets and keeps Order 5, between
        ''' ContactCommunication and dsbank. It is 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iCustomerID As Integer
        
        ''' <summary>
        ''' dsbank keeps its lowercase name as written, and that name is the element name on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public dsbank As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public dsCustomerExternalConnection As System.Data.DataSet
        
        ''' <summary>
        ''' strDealerCode is the last body element, at Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters share the DataSet type, so swapping two positional arguments still
        ''' compiles under Option Strict but sends tables under the wrong element names. Named
        ''' arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            ' Every DataSet is stored by reference, so the request sees later edits the caller
            ' makes to those DataSets before the message is written.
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
    ''' This is the reply for RetailCustomerSaveOnce and returns one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailCustomerSaveOnceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RetailCustomerSaveOnceResponse
        
        ''' <summary>
        ''' This is the only result member. It is Nothing until set.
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
    ''' This request has fourteen body members at Order 0 to 13, plus the authentication header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerSearchRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Declaration order matches Order here, so the wrapper lists members top to bottom.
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
        ''' Active is a Boolean at Order 4 and carries False when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public Active As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public PostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sCustomerType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' isApproved is the second Boolean, at Order 8, and is also False when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public isApproved As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sAlternativeRef As String
        
        ''' <summary>
        ''' iCustomerCategoryID and iAccountManagerID are Integers. They carry 0 rather than Nothing
        ''' when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public iCustomerCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public sPhone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public iAccountManagerID As Integer
        
        ''' <summary>
        ''' sNetworkDealerCode is the last body element, at Order 13, and comes after strDealerCode
        ''' at Order 7.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public sNetworkDealerCode As String
        
        ''' <summary>
        ''' A default-built search request carries Nothing for all nine String members, False for
        ''' both Booleans and 0 for both Integers.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Strings and Booleans repeat in these fifteen parameters, so a positional mix-up compiles
        ''' without warning. For example, position 6 feeds Active at Order 4 and position 10 feeds
        ''' isApproved at Order 8.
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
    ''' This is the reply for CustomerSearch and carries one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerSearchResponse
        
        ''' <summary>
        ''' The result DataSet is Nothing until set.
        ''' </summary>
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
    ''' This request declares no authentication header, only two body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAddressListCompressedRequest
        
        ''' <summary>
        ''' iID comes first at Order 0, and strDealerCode follows at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored unchecked.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply returns bytes rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAddressListCompressedResponse
        
        ''' <summary>
        ''' The byte array is written as base64 text under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAddressListCompressedResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor keeps the caller's array, not a copy.
        ''' </summary>
        Public Sub New(ByVal CustomerAddressListCompressedResult() As Byte)
            MyBase.New
            Me.CustomerAddressListCompressedResult = CustomerAddressListCompressedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name lacks the Request suffix, and its reply is
    ''' CustomerAddressListCompressedWithActiveFlag1. It has no authentication header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedWithActiveFlag", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAddressListCompressedWithActiveFlag
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' bStatus is the third body element at Order 2, after the dealer code. In
        ''' CustomerListWithCreditTerms the Boolean instead comes before the dealer code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bStatus As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0, 1, 2, and bStatus is False if built through the parameterless
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean)
            MyBase.New
            Me.iID = iID
            Me.strDealerCode = strDealerCode
            Me.bStatus = bStatus
        End Sub
    End Class
    
    ''' <summary>
    ''' The suffix 1 separates this reply class name from its request class. The wrapper name ends
    ''' in Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedWithActiveFlagResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAddressListCompressedWithActiveFlag1
        
        ''' <summary>
        ''' This byte result is written as base64 text under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAddressListCompressedWithActiveFlagResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor stores the array reference directly.
        ''' </summary>
        Public Sub New(ByVal CustomerAddressListCompressedWithActiveFlagResult() As Byte)
            MyBase.New
            Me.CustomerAddressListCompressedWithActiveFlagResult = CustomerAddressListCompressedWithActiveFlagResult
        End Sub
    End Class
    
End Namespace
