' Defines WCF message contracts for a SOAP service client, one class per wrapped request or
' response body, with every member placed in the service's namespace. A caller fills a request
' class through its full constructor or its public fields. The channel then writes each field as a
' child of the wrapper element named by WrapperName, in ascending Order, and reads the reply into
' the matching response class. Responses hold either a DataSet or a byte array carried as base64
' text. No class keeps shared state or runs logic beyond storing constructor arguments. Option
' Strict and Option Explicit make implicit narrowing conversions, late binding and undeclared
' variables compile errors in every class.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' Response body whose wrapper element is ProductDownLoadScheduleListForDateResponse, while the
    ''' class name ends in 1. Only WrapperName and WrapperNamespace decide which element this class
    ''' binds to, so renaming the class leaves the wire format unchanged, but editing WrapperName
    ''' would stop it matching the reply element. Its single Order 0 member receives the result as a
    ''' DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListForDateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductDownLoadScheduleListForDate1
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductDownLoadScheduleListForDateResult As System.Data.DataSet
        
        ''' <summary>
        ''' Creates a reply whose ProductDownLoadScheduleListForDateResult is still Nothing, so code
        ''' reading it must check for Nothing before touching its tables.
        ''' </summary>
        Public Sub New()
            ' MyBase.New only runs the Object constructor; every constructor here starts this way
            ' and does no other setup.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's DataSet reference without copying it, so later changes to that
        ''' DataSet show through this message; Nothing is accepted without any check.
        ''' </summary>
        Public Sub New(ByVal ProductDownLoadScheduleListForDateResult As System.Data.DataSet)
            MyBase.New
            ' Me. is required because the parameter has the field's name; without it the parameter
            ' would be assigned to itself and the field would stay Nothing.
            Me.ProductDownLoadScheduleListForDateResult = ProductDownLoadScheduleListForDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped in a ProductDownLoadScheduleList element, with iProductDownLoadScheduleID at
    ''' Order 0 and strDealerCode at Order 1. The element sequence comes from the Order values, not
    ''' from the order of the field declarations: swapping the two declarations changes nothing on
    ''' the wire, but swapping their Order numbers would send strDealerCode first. Here
    ''' MessageContract is listed before the other attributes, which has no effect, because
    ''' attribute order on a declaration carries no meaning.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ProductDownLoadScheduleListRequest
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iProductDownLoadScheduleID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves iProductDownLoadScheduleID at 0 and strDealerCode at Nothing, so the request asks
        ''' for ID 0 unless the fields are set before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order values, ID first and dealer code second, so positional calls
        ''' line up with the wire sequence.
        ''' </summary>
        Public Sub New(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductDownLoadScheduleID = iProductDownLoadScheduleID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ProductDownLoadScheduleList, bound to the ProductDownLoadScheduleListResponse
    ''' wrapper. Its lone Order 0 member carries the list as a DataSet, read through
    ''' ProductDownLoadScheduleListResult once the call completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductDownLoadScheduleListResponse
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductDownLoadScheduleListResult As System.Data.DataSet
        
        ''' <summary>
        ''' ProductDownLoadScheduleListResult stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's DataSet reference rather than a copy.
        ''' </summary>
        Public Sub New(ByVal ProductDownLoadScheduleListResult As System.Data.DataSet)
            MyBase.New
            Me.ProductDownLoadScheduleListResult = ProductDownLoadScheduleListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as ProductCategoryTangibleActiveList; its reply class has the same name plus
    ''' a trailing 1. SupplierID, CountryID and ProductCategoryID take Orders 0 to 2, strDealerCode
    ''' Order 3 and bActive Order 4. Every other request here puts strDealerCode in the last slot,
    ''' so code that builds requests generically must not assume the dealer code comes last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleActiveList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductCategoryTangibleActiveList
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SupplierID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public CountryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ProductCategoryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public bActive As Boolean
        
        ''' <summary>
        ''' Starts with all three IDs at 0, strDealerCode at Nothing and bActive at False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The three leading parameters are all Integer and adjacent, so swapping SupplierID,
        ''' CountryID and ProductCategoryID in a positional call still compiles under Option Strict
        ''' and sends the wrong IDs. For example, New(5, 27, 3, code, True) sets SupplierID 5,
        ''' CountryID 27 and ProductCategoryID 3. Named arguments avoid the mix-up.
        ''' </summary>
        Public Sub New(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean)
            MyBase.New
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            Me.ProductCategoryID = ProductCategoryID
            Me.strDealerCode = strDealerCode
            ' bActive is assigned last, matching its Order 4 slot after the dealer code.
            Me.bActive = bActive
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ProductCategoryTangibleActiveList, bound to the
    ''' ProductCategoryTangibleActiveListResponse wrapper. The trailing 1 keeps this class apart
    ''' from the request class with the same base name. Its Order 0 DataSet holds the returned list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleActiveListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductCategoryTangibleActiveList1
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductCategoryTangibleActiveListResult As System.Data.DataSet
        
        ''' <summary>
        ''' ProductCategoryTangibleActiveListResult stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing DataSet by reference.
        ''' </summary>
        Public Sub New(ByVal ProductCategoryTangibleActiveListResult As System.Data.DataSet)
            MyBase.New
            Me.ProductCategoryTangibleActiveListResult = ProductCategoryTangibleActiveListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the byte form of the tangible category list, wrapped as
    ''' ProductCategoryTangibleListByte. It has the same four members, in the same Orders 0 to 3, as
    ''' ProductCategoryTangibleActiveList, but no bActive, so this request has no active flag to
    ''' set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductCategoryTangibleListByteRequest
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SupplierID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public CountryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ProductCategoryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The IDs start at 0 and strDealerCode starts at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' SupplierID, CountryID and ProductCategoryID are adjacent Integer parameters, so only
        ''' their position tells them apart; the compiler cannot catch a swap.
        ''' </summary>
        Public Sub New(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            Me.ProductCategoryID = ProductCategoryID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply that carries the tangible category list as raw bytes instead of a DataSet. The
    ''' XmlElement attribute gives the element the schema type base64Binary, so the bytes travel as
    ''' base64 text. For example, a 10-byte array becomes 16 characters: each 3-byte group maps to 4
    ''' characters, and the final partial group is padded. This class stores the bytes without
    ''' interpreting them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductCategoryTangibleListByteResponse
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ProductCategoryTangibleListByteResult() As Byte
        
        ''' <summary>
        ''' Leaves ProductCategoryTangibleListByteResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference, so later writes into the caller's array change what this
        ''' message holds. Declaring the parameter as name() As Byte is the same as As Byte().
        ''' </summary>
        Public Sub New(ByVal ProductCategoryTangibleListByteResult() As Byte)
            MyBase.New
            Me.ProductCategoryTangibleListByteResult = ProductCategoryTangibleListByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as HansetTariffMetrixByte, with nine members at Orders 0 to 8. Its sequence
    ''' differs from the category requests: bFuture comes first, and ProductCategoryID comes before
    ''' SupplierID and CountryID. SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID and
    ''' strDealerCode follow. Code that copies values between request types must therefore match
    ''' members by name, not by position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class HansetTariffMetrixByteRequest
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bFuture As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductCategoryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SupplierID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public CountryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public SelectedDate As Date
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public NetworkID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public BusinessTypeID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ConnectionTypeID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves bFuture False, every Integer at 0, SelectedDate at DateTime.MinValue and
        ''' strDealerCode at Nothing, so SelectedDate needs an explicit value to mean a real date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values exactly. The six Integer parameters form two runs of
        ''' three, ProductCategoryID/SupplierID/CountryID and
        ''' NetworkID/BusinessTypeID/ConnectionTypeID, so a swap inside either run compiles
        ''' silently. Shifting an Integer into the Date slot between the runs is rejected at compile
        ''' time, because Integer does not convert to Date.
        ''' </summary>
        Public Sub New(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.bFuture = bFuture
            Me.ProductCategoryID = ProductCategoryID
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            ' SelectedDate is a VB Date, that is a System.DateTime, and is stored with whatever
            ' Kind the caller supplied.
            Me.SelectedDate = SelectedDate
            Me.NetworkID = NetworkID
            Me.BusinessTypeID = BusinessTypeID
            Me.ConnectionTypeID = ConnectionTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to HansetTariffMetrixByte. Its single Order 0 member returns the result as
    ''' base64-typed bytes, which this class stores without interpreting them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class HansetTariffMetrixByteResponse
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public HansetTariffMetrixByteResult() As Byte
        
        ''' <summary>
        ''' Leaves HansetTariffMetrixByteResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's byte array by reference, not a copy.
        ''' </summary>
        Public Sub New(ByVal HansetTariffMetrixByteResult() As Byte)
            MyBase.New
            Me.HansetTariffMetrixByteResult = HansetTariffMetrixByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as HansetTariffMetrixForAddonByte. Orders 0 to 7 repeat
    ''' HansetTariffMetrixByteRequest member for member. After them come ElementName at Order 8 and
    ''' IsTariffCategory at Order 9, which moves strDealerCode from Order 8 to Order 10. Because the
    ''' two requests share a shape up to Order 7, converting one into the other needs only the three
    ''' trailing members added or dropped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixForAddonByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class HansetTariffMetrixForAddonByteRequest
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bFuture As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductCategoryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SupplierID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public CountryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public SelectedDate As Date
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public NetworkID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public BusinessTypeID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ConnectionTypeID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public ElementName As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public IsTariffCategory As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Same defaults as the shorter tariff request; in addition, ElementName starts at Nothing
        ''' and IsTariffCategory at False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eleven parameters in Order sequence. ElementName and strDealerCode are both String and
        ''' are separated only by the Boolean IsTariffCategory, so only their positions keep them
        ''' apart in a positional call.
        ''' </summary>
        Public Sub New(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal ElementName As String, ByVal IsTariffCategory As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.bFuture = bFuture
            Me.ProductCategoryID = ProductCategoryID
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            Me.SelectedDate = SelectedDate
            Me.NetworkID = NetworkID
            Me.BusinessTypeID = BusinessTypeID
            Me.ConnectionTypeID = ConnectionTypeID
            ' ElementName takes Order 8, the slot that strDealerCode holds in
            ' HansetTariffMetrixByteRequest.
            Me.ElementName = ElementName
            Me.IsTariffCategory = IsTariffCategory
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to HansetTariffMetrixForAddonByte; its Order 0 member is base64-typed bytes, stored as
    ''' received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixForAddonByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class HansetTariffMetrixForAddonByteResponse
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public HansetTariffMetrixForAddonByteResult() As Byte
        
        ''' <summary>
        ''' Leaves HansetTariffMetrixForAddonByteResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference unchanged.
        ''' </summary>
        Public Sub New(ByVal HansetTariffMetrixForAddonByteResult() As Byte)
            MyBase.New
            Me.HansetTariffMetrixForAddonByteResult = HansetTariffMetrixForAddonByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as ProductSynchronisingSearch01; the class name equals the wrapper name, and
    ''' its reply class adds a trailing 1. Compared with ProductSynchronisingSearchRequest, it takes
    ''' one sNameORProductCode string in place of separate sName and sProductCode, and adds iDeptID
    ''' and iCatID at Orders 8 and 9 ahead of strDealerCode at Order 10. sSupplierIDList is a single
    ''' String, so several supplier IDs must already be joined into one value before it is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductSynchronisingSearch01
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sNameORProductCode As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sSupplierIDList As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iProductClassID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iProductTypeID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iManufacturerID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public bActiveOnly As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ModifiedDate As Date
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SearchingDealerCode As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public iDeptID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iCatID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Every Integer starts at 0, bActiveOnly at False, ModifiedDate at DateTime.MinValue and
        ''' each String at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The first two parameters are both String, and SearchingDealerCode and strDealerCode are
        ''' Strings separated only by two Integers. Option Strict cannot catch a swap among
        ''' same-typed slots, so named arguments are the only guard.
        ''' </summary>
        Public Sub New(ByVal sNameORProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal iDeptID As Integer, ByVal iCatID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.sNameORProductCode = sNameORProductCode
            Me.sSupplierIDList = sSupplierIDList
            Me.iProductClassID = iProductClassID
            Me.iProductTypeID = iProductTypeID
            Me.iManufacturerID = iManufacturerID
            Me.bActiveOnly = bActiveOnly
            Me.ModifiedDate = ModifiedDate
            ' SearchingDealerCode and strDealerCode are separate members at Orders 7 and 10; one
            ' does not fill in for the other.
            Me.SearchingDealerCode = SearchingDealerCode
            Me.iDeptID = iDeptID
            Me.iCatID = iCatID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply bound to ProductSynchronisingSearch01Response. The class name is the wrapper base name
    ''' plus 1, which is why it ends in 011. Its Order 0 member returns the search result as a
    ''' DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductSynchronisingSearch011
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductSynchronisingSearch01Result As System.Data.DataSet
        
        ''' <summary>
        ''' ProductSynchronisingSearch01Result stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given DataSet by reference.
        ''' </summary>
        Public Sub New(ByVal ProductSynchronisingSearch01Result As System.Data.DataSet)
            MyBase.New
            Me.ProductSynchronisingSearch01Result = ProductSynchronisingSearch01Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as ProductSearchForProductSetupTangibleOnly, with eleven members at Orders 0
    ''' to 10. AccountCode and strDealerCode are separate Strings at Orders 2 and 10. The three
    ''' Booleans, IsActive, bShowAll and bOnlyTangible, are each False unless set.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchForProductSetupTangibleOnly", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ProductSearchForProductSetupTangibleOnly
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SearchString As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SupplierID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public AccountCode As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public IsActive As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public ProductCategoryID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DepartmentID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ManufactureID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public bShowAll As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public SiteID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public bOnlyTangible As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves SearchString, AccountCode and strDealerCode at Nothing, every Integer at 0 and
        ''' all three Booleans at False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Booleans sit at positions 4, 8 and 10, each next to Integer parameters. A swap
        ''' between two Booleans, or among ProductCategoryID, DepartmentID and ManufactureID,
        ''' compiles without error. For example, passing True, False where bShowAll and SiteID are
        ''' expected fails to compile, but swapping IsActive with bOnlyTangible does not.
        ''' </summary>
        Public Sub New(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.SearchString = SearchString
            Me.SupplierID = SupplierID
            Me.AccountCode = AccountCode
            Me.IsActive = IsActive
            Me.ProductCategoryID = ProductCategoryID
            Me.DepartmentID = DepartmentID
            Me.ManufactureID = ManufactureID
            Me.bShowAll = bShowAll
            Me.SiteID = SiteID
            Me.bOnlyTangible = bOnlyTangible
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply bound to ProductSearchForProductSetupTangibleOnlyResponse, with the search result as a
    ''' DataSet at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchForProductSetupTangibleOnlyResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductSearchForProductSetupTangibleOnly1
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductSearchForProductSetupTangibleOnlyResult As System.Data.DataSet
        
        ''' <summary>
        ''' ProductSearchForProductSetupTangibleOnlyResult stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference without copying.
        ''' </summary>
        Public Sub New(ByVal ProductSearchForProductSetupTangibleOnlyResult As System.Data.DataSet)
            MyBase.New
            Me.ProductSearchForProductSetupTangibleOnlyResult = ProductSearchForProductSetupTangibleOnlyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as ProductSynchronisingSearch, with ten members at Orders 0 to 9. Name and
    ''' product code travel as separate strings, sName and sProductCode, and there are no department
    ''' or category members, unlike ProductSynchronisingSearch01. Its reply type is
    ''' ProductSynchronisingSearchResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductSynchronisingSearchRequest
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sName As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sProductCode As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sSupplierIDList As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iProductClassID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iProductTypeID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iManufacturerID As Integer
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public bActiveOnly As Boolean
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ModifiedDate As Date
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public SearchingDealerCode As String
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves the four Strings at Nothing, the three IDs at 0, bActiveOnly at False and
        ''' ModifiedDate at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three String parameters lead, sName, sProductCode and sSupplierIDList, so passing a
        ''' product code in the name slot compiles and searches on the wrong member.
        ''' </summary>
        Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String)
            MyBase.New
            Me.sName = sName
            Me.sProductCode = sProductCode
            Me.sSupplierIDList = sSupplierIDList
            Me.iProductClassID = iProductClassID
            Me.iProductTypeID = iProductTypeID
            Me.iManufacturerID = iManufacturerID
            Me.bActiveOnly = bActiveOnly
            Me.ModifiedDate = ModifiedDate
            Me.SearchingDealerCode = SearchingDealerCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply bound to ProductSynchronisingSearchResponse, carrying the search result as a DataSet
    ''' at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductSynchronisingSearchResponse
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductSynchronisingSearchResult As System.Data.DataSet
        
        ''' <summary>
        ''' ProductSynchronisingSearchResult stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's DataSet by reference, so edits to it after construction are seen
        ''' here.
        ''' </summary>
        Public Sub New(ByVal ProductSynchronisingSearchResult As System.Data.DataSet)
            MyBase.New
            Me.ProductSynchronisingSearchResult = ProductSynchronisingSearchResult
        End Sub
    End Class
    
End Namespace
