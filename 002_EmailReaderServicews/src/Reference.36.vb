' Defines the request and reply message shapes for a set of SOAP operations covering security
' rights, product classes, currency rates, departments and networks. Each class is a WCF message
' contract. A request's public fields become the body elements inside the wrapper element, in the
' sequence set by their Order values. The paired reply class holds the single DataSet or Boolean
' the operation returns. A caller fills a request through its full constructor, or field by field
' after the empty one. The client proxy then serializes it and reads the answer back into the
' matching reply class.
Option Strict On
Option Explicit On

Imports System


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityFunctionCategoryList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class SecurityFunctionCategoryList_SecureResponse
    
    ''' <summary>
    ''' Only body element of the reply, nested inside the wrapper element named by the class
    ''' attribute. It stays Nothing until a reply is read into it or the second constructor supplies
    ''' a value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SecurityFunctionCategoryList_SecureResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves the result at Nothing, so code reading it must check before touching its tables.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The DataSet is stored by reference, not copied, so later changes to the passed object are
    ''' visible through this field.
    ''' </summary>
    Public Sub New(ByVal SecurityFunctionCategoryList_SecureResult As System.Data.DataSet)
        MyBase.New
        Me.SecurityFunctionCategoryList_SecureResult = SecurityFunctionCategoryList_SecureResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsSave_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class SecurityGroupRightsSave_SecureRequest
    
    ''' <summary>
    ''' Sent as a SOAP message header, outside the wrapped body, so it takes no part in the Order
    ''' sequence of the body members that follow.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' First body element (Order 0), holding the changes to save. The wrapper element is named
    ''' SecurityGroupRightsSave_Secure, without the Request suffix the class name carries, and only
    ''' the wrapper name appears on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    ''' <summary>
    ''' Second body element (Order 1). Swapping the Order values here and on dsChanges would change
    ''' the element sequence the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves the header and both body members at Nothing, so each must be assigned before the
    ''' request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments come in the same order as the fields (header, changes, dealer code), and each is
    ''' stored in the field of the same name.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.dsChanges = dsChanges
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsSave_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class SecurityGroupRightsSave_SecureResponse
    
    ''' <summary>
    ''' Boolean is a value type, so a reply built with the empty constructor reads False and cannot
    ''' be told apart from a False sent by the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SecurityGroupRightsSave_SecureResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the service's answer directly, with no further interpretation.
    ''' </summary>
    Public Sub New(ByVal SecurityGroupRightsSave_SecureResult As Boolean)
        MyBase.New
        Me.SecurityGroupRightsSave_SecureResult = SecurityGroupRightsSave_SecureResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductClassList02
    
    ''' <summary>
    ''' First of five body elements numbered Order 0 to 4. The integer and Boolean members default
    ''' to 0 and False when they are not set, and they are still part of the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bIsConnectableOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iProductTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iConnectionTypeID As Integer
    
    ''' <summary>
    ''' The dealer code is last here at Order 4. ProductClassList03 inserts OrderingField ahead of
    ''' it, which moves the dealer code to Order 5 in that message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows the Order values, so the first argument becomes body element 0 and
    ''' the fifth becomes body element 4.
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
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductClassList021
    
    ''' <summary>
    ''' The class name ProductClassList021 differs from its wrapper name,
    ''' ProductClassList02Response. The wrapper name is what the message carries, so renaming the
    ''' class does not change the wire format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductClassList02Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used when building a reply by hand; the DataSet reference is kept as passed, including
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal ProductClassList02Result As System.Data.DataSet)
        MyBase.New
        Me.ProductClassList02Result = ProductClassList02Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductClassList03
    
    ''' <summary>
    ''' The first four members match ProductClassList02 in name and Order. Only OrderingField is
    ''' new, and it sits just before the dealer code.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bIsConnectableOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iProductTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iConnectionTypeID As Integer
    
    ''' <summary>
    ''' Body element at Order 4. It is an Integer and defaults to 0 when not set through the
    ''' constructor.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public OrderingField As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The six arguments map one to one onto the six body members in Order sequence. For example,
    ''' the fifth argument fills OrderingField at Order 4 and the sixth fills strDealerCode at Order
    ''' 5.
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
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductClassList031
    
    ''' <summary>
    ''' Reply to ProductClassList03, wrapped as ProductClassList03Response despite the class name
    ''' ending in 031.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductClassList03Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference unchanged.
    ''' </summary>
    Public Sub New(ByVal ProductClassList03Result As System.Data.DataSet)
        MyBase.New
        Me.ProductClassList03Result = ProductClassList03Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class CurrencyRatelist01
    
    ''' <summary>
    ''' Body element names are taken from the field names exactly, including spelling and case,
    ''' because no Name is set on the attribute. These fields must therefore keep their names for
    ''' the service to match them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public currencyID As Integer
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing, so an unassigned field still carries the default
    ''' Date value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public EffictiveDate As Date
    
    ''' <summary>
    ''' The CurrencyRatelist01, 02 and 03 requests name this member DealerCode, while the other
    ''' requests here use strDealerCode. The element name in the message differs to match.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are stored in declaration order, which is also their Order sequence 0 to 2.
    ''' </summary>
    Public Sub New(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DealerCode As String)
        MyBase.New
        Me.currencyID = currencyID
        Me.EffictiveDate = EffictiveDate
        Me.DealerCode = DealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class CurrencyRatelist011
    
    ''' <summary>
    ''' Reply to CurrencyRatelist01, wrapped as CurrencyRatelist01Response. The trailing 1 in the
    ''' class name keeps it apart from the request class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CurrencyRatelist01Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CurrencyRatelist01Result As System.Data.DataSet)
        MyBase.New
        Me.CurrencyRatelist01Result = CurrencyRatelist01Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class CurrencyRatelist02
    
    ''' <summary>
    ''' The only body element (Order 0) of the CurrencyRatelist02 request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerCode As String)
        MyBase.New
        Me.DealerCode = DealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class CurrencyRatelist021
    
    ''' <summary>
    ''' Reply to CurrencyRatelist02. Its single DataSet is Nothing until filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CurrencyRatelist02Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CurrencyRatelist02Result As System.Data.DataSet)
        MyBase.New
        Me.CurrencyRatelist02Result = CurrencyRatelist02Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class CurrencyRatelist03
    
    ''' <summary>
    ''' Starts like CurrencyRatelist01 with currencyID and EffictiveDate at Orders 0 and 1. DateFrom
    ''' and DateTo follow at 2 and 3, which pushes DealerCode to Order 4.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public currencyID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public EffictiveDate As Date
    
    ''' <summary>
    ''' Nothing here checks that DateFrom comes before DateTo; any two Date values are stored and
    ''' sent as given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are stored unchanged, with the third and fourth arguments going to DateFrom and
    ''' DateTo at Orders 2 and 3.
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
 System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class CurrencyRatelist031
    
    ''' <summary>
    ''' Reply to CurrencyRatelist03, wrapped as CurrencyRatelist03Response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CurrencyRatelist03Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CurrencyRatelist03Result As System.Data.DataSet)
        MyBase.New
        Me.CurrencyRatelist03Result = CurrencyRatelist03Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class DepartmentListRequest
    
    ''' <summary>
    ''' The wrapper is named DepartmentList although the class is DepartmentListRequest. The dealer
    ''' code is its only body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strDealerCode As String)
        MyBase.New
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class DepartmentListResponse
    
    ''' <summary>
    ''' For this reply the class name and the wrapper name are the same.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DepartmentListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DepartmentListResult As System.Data.DataSet)
        MyBase.New
        Me.DepartmentListResult = DepartmentListResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListTangible", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class DepartmentListTangible
    
    ''' <summary>
    ''' Defaults to False, so a request built with the empty constructor is sent with the flag off.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public bIntangible As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The flag comes first and the dealer code second, matching Orders 0 and 1.
    ''' </summary>
    Public Sub New(ByVal bIntangible As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.bIntangible = bIntangible
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListTangibleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class DepartmentListTangible1
    
    ''' <summary>
    ''' Reply to DepartmentListTangible, wrapped as DepartmentListTangibleResponse. The trailing 1
    ''' in the class name separates it from the request class with the same base name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DepartmentListTangibleResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DepartmentListTangibleResult As System.Data.DataSet)
        MyBase.New
        Me.DepartmentListTangibleResult = DepartmentListTangibleResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect01
    
    ''' <summary>
    ''' NetworkSelect01, 02 and 03 all put NetworkID at Order 0 and end with the dealer code.
    ''' Between them, 02 adds IsActive and 03 adds supplierID at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the network ID and dealer code in Order sequence.
    ''' </summary>
    Public Sub New(ByVal NetworkID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.NetworkID = NetworkID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect011
    
    ''' <summary>
    ''' Reply to NetworkSelect01, wrapped as NetworkSelect01Response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkSelect01Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal NetworkSelect01Result As System.Data.DataSet)
        MyBase.New
        Me.NetworkSelect01Result = NetworkSelect01Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect02
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkID As Integer
    
    ''' <summary>
    ''' Body element at Order 1. It is False unless set, so an empty-constructed request is sent
    ''' with IsActive False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public IsActive As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The three arguments line up with Orders 0, 1 and 2 in turn.
    ''' </summary>
    Public Sub New(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.NetworkID = NetworkID
        Me.IsActive = IsActive
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect021
    
    ''' <summary>
    ''' Reply to NetworkSelect02, wrapped as NetworkSelect02Response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkSelect02Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal NetworkSelect02Result As System.Data.DataSet)
        MyBase.New
        Me.NetworkSelect02Result = NetworkSelect02Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect03
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkID As Integer
    
    ''' <summary>
    ''' Body element at Order 1, in the same position that IsActive has in NetworkSelect02. It
    ''' defaults to 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public supplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the network ID, the supplier ID and the dealer code in Order sequence.
    ''' </summary>
    Public Sub New(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.NetworkID = NetworkID
        Me.supplierID = supplierID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect031
    
    ''' <summary>
    ''' Reply to NetworkSelect03, wrapped as NetworkSelect03Response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkSelect03Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal NetworkSelect03Result As System.Data.DataSet)
        MyBase.New
        Me.NetworkSelect03Result = NetworkSelect03Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect_Au", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect_AuRequest
    
    ''' <summary>
    ''' The second request in this file that sends cCalritroAuthentication as a message header.
    ''' Apart from that header, the body matches NetworkSelect01: NetworkID, then the dealer code.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The header object is stored by reference, so one authentication instance can be passed to
    ''' several requests.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal NetworkID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.NetworkID = NetworkID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect_AuResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class NetworkSelect_AuResponse
    
    ''' <summary>
    ''' Reply to NetworkSelect_Au. Like the other three replies whose class name matches the wrapper
    ''' name, it holds just one body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public NetworkSelect_AuResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Passing Nothing is accepted; the field then stays Nothing, so callers must check it before
    ''' reading tables.
    ''' </summary>
    Public Sub New(ByVal NetworkSelect_AuResult As System.Data.DataSet)
        MyBase.New
        Me.NetworkSelect_AuResult = NetworkSelect_AuResult
    End Sub
End Class
