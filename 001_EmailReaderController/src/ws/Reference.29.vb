' Defines the request and response message shapes for calls to a SOAP service covering security
' rights, product classes, currency rates, departments and networks, with each class fixing how
' one call's data is laid out in the message. Each request class holds the call's inputs as body
' members, and each response class holds one result field: a DataSet for the list and select
' calls, and a Boolean for the rights save. Two requests also carry an authentication object in
' the message header instead of the body. Fields are filled either through the full constructor or
' one by one after the empty constructor. The serializer writes body elements in the order given
' by each member's Order value, inside a wrapper element named by the class's MessageContract
' attribute.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityFunctionCategoryList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SecurityFunctionCategoryList_SecureResponse
        
        ''' <summary>
        ''' The single body member of this wrapped response, read from inside the
        ''' SecurityFunctionCategoryList_SecureResponse wrapper element. Without a Name on the
        ''' attribute, the element name comes from the field name, so renaming the field changes
        ''' which element is read. The field stays Nothing until a value is assigned, so callers
        ''' should check for Nothing before reading tables from it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SecurityFunctionCategoryList_SecureResult As System.Data.DataSet
        
        ''' <summary>
        ''' Builds an empty response whose DataSet field is Nothing, so the fields can be assigned
        ''' one at a time afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference it is given and does not copy the DataSet. Later changes made
        ''' through either reference are seen by both.
        ''' </summary>
        Public Sub New(ByVal SecurityFunctionCategoryList_SecureResult As System.Data.DataSet)
            MyBase.New
            Me.SecurityFunctionCategoryList_SecureResult = SecurityFunctionCategoryList_SecureResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsSave_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SecurityGroupRightsSave_SecureRequest
        
        ''' <summary>
        ''' Because this member is a header, it travels in the SOAP header rather than the wrapped
        ''' body and takes no part in the body Order numbering. Moving it into the body would change
        ''' the message the service receives. Left unset, it stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Order 0 puts the changes DataSet first inside the SecurityGroupRightsSave_Secure
        ''' wrapper, ahead of the dealer code at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        ''' <summary>
        ''' The dealer code is the second body element. Its element name follows the field name,
        ''' strDealerCode, including the prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments arrive in the same sequence as the fields, header first, and are copied
        ''' straight into them with no checks. A Nothing authentication object or DataSet is stored
        ''' as given.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.dsChanges = dsChanges
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsSave_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SecurityGroupRightsSave_SecureResponse
        
        ''' <summary>
        ''' The save outcome is a plain Boolean. An instance built with the empty constructor holds
        ''' False, so reading this field on an unfilled instance cannot be told apart from a False
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SecurityGroupRightsSave_SecureResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Boolean outcome into the single body member.
        ''' </summary>
        Public Sub New(ByVal SecurityGroupRightsSave_SecureResult As Boolean)
            MyBase.New
            Me.SecurityGroupRightsSave_SecureResult = SecurityGroupRightsSave_SecureResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductClassList02
        
        ''' <summary>
        ''' ProductClassList02 is the request side. Its response is ProductClassList021, which is
        ''' matched through the ProductClassList02Response wrapper name rather than through the
        ''' class name. The five body members go out in Order 0 to 4, starting with this product
        ''' class ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iProductClassID As Integer
        
        ''' <summary>
        ''' Order 1, so this flag follows the product class ID. A Boolean member that is never set
        ''' goes out as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsConnectableOnly As Boolean
        
        ''' <summary>
        ''' Order 2 places the product type ID between the connectable flag and the connection type
        ''' ID. Renumbering any Order value here changes the element sequence the service sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iProductTypeID As Integer
        
        ''' <summary>
        ''' Order 3. Like the other Integer members, it holds 0 if the empty constructor is used and
        ''' it is never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iConnectionTypeID As Integer
        
        ''' <summary>
        ''' Last body element at Order 4, named strDealerCode after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three Integer parameters sit in this list, and two of them are adjacent. Swapping the
        ''' product type and connection type arguments therefore compiles without complaint and
        ''' sends the IDs in the wrong elements.
        ''' </summary>
        Public Sub New(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductClassID = iProductClassID
            Me.bIsConnectableOnly = bIsConnectableOnly
            Me.iProductTypeID = iProductTypeID
            Me.iConnectionTypeID = iConnectionTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductClassList021
        
        ''' <summary>
        ''' The response for ProductClassList02, tied to it by the ProductClassList02Response
        ''' wrapper name. The trailing 1 in the class name only keeps it distinct from the request
        ''' class of the same base name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductClassList02Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference to the returned DataSet rather than a copy.
        ''' </summary>
        Public Sub New(ByVal ProductClassList02Result As System.Data.DataSet)
            MyBase.New
            Me.ProductClassList02Result = ProductClassList02Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductClassList03
        
        ''' <summary>
        ''' ProductClassList03 repeats the four filter fields of ProductClassList02 at the same
        ''' Order values 0 to 3. It then inserts OrderingField at 4, which pushes the dealer code to
        ''' 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iProductClassID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsConnectableOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iConnectionTypeID As Integer
        
        ''' <summary>
        ''' This member is the only body difference from ProductClassList02. Because it takes Order
        ''' 4, strDealerCode moves to the sixth position in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public OrderingField As Integer
        
        ''' <summary>
        ''' Order 5 makes the dealer code the final element of this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four Integer parameters appear here, in the order product class, product type,
        ''' connection type and ordering field, with the Boolean flag between the first two.
        ''' Positional mix-ups among the Integers are not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal OrderingField As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductClassID = iProductClassID
            Me.bIsConnectableOnly = bIsConnectableOnly
            Me.iProductTypeID = iProductTypeID
            Me.iConnectionTypeID = iConnectionTypeID
            Me.OrderingField = OrderingField
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductClassList031
        
        ''' <summary>
        ''' Holds the result of the ProductClassList03 call, matched through the
        ''' ProductClassList03Response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductClassList03Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned DataSet reference unchanged.
        ''' </summary>
        Public Sub New(ByVal ProductClassList03Result As System.Data.DataSet)
            MyBase.New
            Me.ProductClassList03Result = ProductClassList03Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class CurrencyRatelist01
        
        ''' <summary>
        ''' First of three body members for the CurrencyRatelist01 wrapper. Integer 0 is sent if
        ''' this member is never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public currencyID As Integer
        
        ''' <summary>
        ''' The field name is used as spelled, because the element name is taken from it. Correcting
        ''' the spelling here would rename the element the service expects. An unassigned Date holds
        ''' the VB default of 1 January year 1 at midnight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EffictiveDate As Date
        
        ''' <summary>
        ''' Unlike most requests in this namespace, this one uses DealerCode without the str prefix.
        ''' The element name therefore differs from strDealerCode and must stay this way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the currency ID, effective date and dealer code into their fields in Order
        ''' sequence.
        ''' </summary>
        Public Sub New(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DealerCode As String)
            MyBase.New
            Me.currencyID = currencyID
            Me.EffictiveDate = EffictiveDate
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class CurrencyRatelist011
        
        ''' <summary>
        ''' Result of CurrencyRatelist01, matched through the CurrencyRatelist01Response wrapper,
        ''' and Nothing until it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurrencyRatelist01Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference without copying it.
        ''' </summary>
        Public Sub New(ByVal CurrencyRatelist01Result As System.Data.DataSet)
            MyBase.New
            Me.CurrencyRatelist01Result = CurrencyRatelist01Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class CurrencyRatelist02
        
        ''' <summary>
        ''' The only body member of CurrencyRatelist02, so the request carries just the dealer code,
        ''' under the unprefixed DealerCode element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single-argument constructor that sets the dealer code.
        ''' </summary>
        Public Sub New(ByVal DealerCode As String)
            MyBase.New
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class CurrencyRatelist021
        
        ''' <summary>
        ''' Result of CurrencyRatelist02, matched through the CurrencyRatelist02Response wrapper
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurrencyRatelist02Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given DataSet reference.
        ''' </summary>
        Public Sub New(ByVal CurrencyRatelist02Result As System.Data.DataSet)
            MyBase.New
            Me.CurrencyRatelist02Result = CurrencyRatelist02Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class CurrencyRatelist03
        
        ''' <summary>
        ''' CurrencyRatelist03 extends the CurrencyRatelist01 fields with a date range. The currency
        ''' ID and effective date keep Order 0 and 1, the range takes 2 and 3, and the dealer code
        ''' moves to 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public currencyID As Integer
        
        ''' <summary>
        ''' Same spelling rule as in CurrencyRatelist01: the element name comes from this field
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EffictiveDate As Date
        
        ''' <summary>
        ''' Start of the date range at Order 2. No check is made that it falls before DateTo, so a
        ''' reversed range is sent exactly as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateFrom As Date
        
        ''' <summary>
        ''' End of the range at Order 3. If only the empty constructor is used, this field and
        ''' DateFrom both hold the Date default of 1 January year 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DateTo As Date
        
        ''' <summary>
        ''' Unprefixed DealerCode again, placed last at Order 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three Date parameters follow one another, effective date, from and to, so swapping any
        ''' two compiles and changes which element each value lands in.
        ''' </summary>
        Public Sub New(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DealerCode As String)
            MyBase.New
            Me.currencyID = currencyID
            Me.EffictiveDate = EffictiveDate
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class CurrencyRatelist031
        
        ''' <summary>
        ''' Result of CurrencyRatelist03, matched through the CurrencyRatelist03Response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurrencyRatelist03Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as given.
        ''' </summary>
        Public Sub New(ByVal CurrencyRatelist03Result As System.Data.DataSet)
            MyBase.New
            Me.CurrencyRatelist03Result = CurrencyRatelist03Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class DepartmentListRequest
        
        ''' <summary>
        ''' The class name ends in Request while the wrapper element is plain DepartmentList. Only
        ''' the wrapper name appears in the message, so the class name can differ from it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member, the prefixed strDealerCode.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class DepartmentListResponse
        
        ''' <summary>
        ''' Result of DepartmentList, read from inside the DepartmentListResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DepartmentListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the returned DataSet reference.
        ''' </summary>
        Public Sub New(ByVal DepartmentListResult As System.Data.DataSet)
            MyBase.New
            Me.DepartmentListResult = DepartmentListResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListTangible", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class DepartmentListTangible
        
        ''' <summary>
        ''' Order 0 flag placed ahead of the dealer code. A Boolean that is never assigned goes out
        ''' as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bIntangible As Boolean
        
        ''' <summary>
        ''' Second and last body element of DepartmentListTangible.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order sequence, flag first and dealer code second.
        ''' </summary>
        Public Sub New(ByVal bIntangible As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.bIntangible = bIntangible
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListTangibleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class DepartmentListTangible1
        
        ''' <summary>
        ''' Response for DepartmentListTangible, distinguished from the request class by the
        ''' trailing 1 and matched through the DepartmentListTangibleResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DepartmentListTangibleResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference unchanged.
        ''' </summary>
        Public Sub New(ByVal DepartmentListTangibleResult As System.Data.DataSet)
            MyBase.New
            Me.DepartmentListTangibleResult = DepartmentListTangibleResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect01
        
        ''' <summary>
        ''' The network ID comes first at Order 0, then the dealer code at 1. An unassigned ID goes
        ''' out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both values into their fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal NetworkID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.NetworkID = NetworkID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect011
        
        ''' <summary>
        ''' Result of NetworkSelect01, matched through the NetworkSelect01Response wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect01Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given DataSet reference.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect01Result As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect01Result = NetworkSelect01Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect02
        
        ''' <summary>
        ''' NetworkSelect02 adds an IsActive flag between the network ID and the dealer code. That
        ''' moves the dealer code to Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        ''' <summary>
        ''' Order 1 Boolean. An instance built with the empty constructor sends False here unless
        ''' the flag is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public IsActive As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence: network ID, active flag, then dealer code.
        ''' </summary>
        Public Sub New(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.NetworkID = NetworkID
            Me.IsActive = IsActive
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect021
        
        ''' <summary>
        ''' Result of NetworkSelect02, read from the NetworkSelect02Response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect02Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference without copying.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect02Result As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect02Result = NetworkSelect02Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect03
        
        ''' <summary>
        ''' NetworkSelect03 pairs the network ID with a supplier ID, both Integers at Order 0 and 1,
        ''' ahead of the dealer code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        ''' <summary>
        ''' The element name keeps this field's lower-case spelling, supplierID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public supplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two Integer parameters sit side by side, so passing the supplier ID where the network ID
        ''' belongs compiles and sends the values reversed.
        ''' </summary>
        Public Sub New(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.NetworkID = NetworkID
            Me.supplierID = supplierID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect031
        
        ''' <summary>
        ''' Result of NetworkSelect03, matched through the NetworkSelect03Response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect03Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given DataSet reference.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect03Result As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect03Result = NetworkSelect03Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect_Au", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect_AuRequest
        
        ''' <summary>
        ''' As in SecurityGroupRightsSave_SecureRequest, the authentication object goes in the SOAP
        ''' header. The body numbering therefore starts at 0 with NetworkID below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' First body element inside the NetworkSelect_Au wrapper. The header above does not count
        ''' toward this position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header object first, then the body values in Order sequence, and stores each
        ''' unchecked.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal NetworkID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.NetworkID = NetworkID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect_AuResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class NetworkSelect_AuResponse
        
        ''' <summary>
        ''' Result of NetworkSelect_Au, read from the NetworkSelect_AuResponse wrapper, and Nothing
        ''' until it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect_AuResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned DataSet reference as given.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect_AuResult As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect_AuResult = NetworkSelect_AuResult
        End Sub
    End Class
End Namespace
