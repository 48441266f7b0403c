Option Strict On
Option Explicit On



<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductCategoryTangibleListByteRequest
    
    ''' <summary>
    ''' Order sets where each member's element sits inside the wrapper, so SupplierID (0), CountryID
    ''' (1), ProductCategoryID (2) and strDealerCode (3) are written in that sequence. Renumbering
    ''' or renaming a member changes the message layout, and the other side reads it by that layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its type default: 0 for each Integer and Nothing for strDealerCode.
    ''' Callers using this form must set the fields afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are positional and three adjacent Integers share one type, so a swap still
    ''' compiles. This class takes SupplierID first, while HansetTariffMetrixByteRequest takes
    ''' ProductCategoryID before SupplierID; passing (12, 44, 5, code) here gives SupplierID=12,
    ''' CountryID=44, ProductCategoryID=5.
    ''' </summary>
    Public Sub New(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.SupplierID = SupplierID
        Me.CountryID = CountryID
        Me.ProductCategoryID = ProductCategoryID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductCategoryTangibleListByteResponse
    
    ''' <summary>
    ''' DataType "base64Binary" makes XmlSerializer write the array as base64 text, four characters
    ''' for each three bytes rounded up with padding: 3 bytes become 4 characters and 4 bytes become
    ''' 8. A Nothing array leaves the element out of the output.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductCategoryTangibleListByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference rather than a copy, so later changes to that array are
    ''' seen through this field.
    ''' </summary>
    Public Sub New(ByVal ProductCategoryTangibleListByteResult() As Byte)
        MyBase.New
        Me.ProductCategoryTangibleListByteResult = ProductCategoryTangibleListByteResult
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class HansetTariffMetrixByteRequest
    
    ''' <summary>
    ''' The Order numbering restarts at 0 in every message contract. bFuture opens this message, and
    ''' ProductCategoryID comes before SupplierID here, which is the reverse of
    ''' ProductCategoryTangibleListByteRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public bFuture As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CountryID As Integer
    
    ''' <summary>
    ''' SelectedDate is a Date value type, so it can never be Nothing. Built with the parameterless
    ''' constructor, it keeps Date's default value unless a caller sets it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SelectedDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ConnectionTypeID As Integer
    
    ''' <summary>
    ''' strDealerCode is at Order 8 here because this message has eight members before it. Adding a
    ''' member ahead of it would shift its position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores each argument into the field of the same name, in Order sequence. For example,
    ''' New(True, 5, 12, 44, d, 3, 1, 2, code) sets bFuture=True, ProductCategoryID=5,
    ''' SupplierID=12, CountryID=44, SelectedDate=d, NetworkID=3, BusinessTypeID=1,
    ''' ConnectionTypeID=2 and strDealerCode=code.
    ''' </summary>
    Public Sub New(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.bFuture = bFuture
        Me.ProductCategoryID = ProductCategoryID
        Me.SupplierID = SupplierID
        Me.CountryID = CountryID
        Me.SelectedDate = SelectedDate
        Me.NetworkID = NetworkID
        Me.BusinessTypeID = BusinessTypeID
        Me.ConnectionTypeID = ConnectionTypeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class HansetTariffMetrixByteResponse
    
    ''' <summary>
    ''' Result bytes for HansetTariffMetrixByte, carried as base64 text in the same way as
    ''' ProductCategoryTangibleListByteResult.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public HansetTariffMetrixByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given array reference as the result. Nothing is allowed, and the field is then
    ''' simply unset.
    ''' </summary>
    Public Sub New(ByVal HansetTariffMetrixByteResult() As Byte)
        MyBase.New
        Me.HansetTariffMetrixByteResult = HansetTariffMetrixByteResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixForAddonByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class HansetTariffMetrixForAddonByteRequest
    
    ''' <summary>
    ''' Orders 0 through 7 repeat HansetTariffMetrixByteRequest member for member. Code that builds
    ''' one request from the other can copy those eight fields in the same order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public bFuture As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public ProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public SelectedDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ConnectionTypeID As Integer
    
    ''' <summary>
    ''' ElementName (8) and IsTariffCategory (9) are the only additions over
    ''' HansetTariffMetrixByteRequest. They push strDealerCode from Order 8 there to Order 10 here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public ElementName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public IsTariffCategory As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eleven positional arguments. ElementName is a String and IsTariffCategory is a Boolean
    ''' placed between two Strings, so misplacing ElementName and strDealerCode still compiles and
    ''' sends the values in swapped elements.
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
        Me.ElementName = ElementName
        Me.IsTariffCategory = IsTariffCategory
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixForAddonByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class HansetTariffMetrixForAddonByteResponse
    
    ''' <summary>
    ''' Result of the add-on variant, with the same base64 byte-array encoding as the other byte
    ''' responses in this file.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public HansetTariffMetrixForAddonByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference to the given array as the add-on result, so later changes to that array
    ''' show through this field.
    ''' </summary>
    Public Sub New(ByVal HansetTariffMetrixForAddonByteResult() As Byte)
        MyBase.New
        Me.HansetTariffMetrixForAddonByteResult = HansetTariffMetrixForAddonByteResult
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductSynchronisingSearch01
    
    ''' <summary>
    ''' The request class carries no Request suffix, but the wrapper element is still named
    ''' ProductSynchronisingSearch01. sNameORProductCode takes a single search text, where
    ''' ProductSynchronisingSearchRequest uses separate sName and sProductCode members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sNameORProductCode As String
    
    ''' <summary>
    ''' A single String carries the whole supplier list, so any separator or format is left to the
    ''' sender and the service. This contract does not parse it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sSupplierIDList As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iProductTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iManufacturerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActiveOnly As Boolean
    
    ''' <summary>
    ''' A Date value, never Nothing. An unset instance sends Date's default value rather than
    ''' omitting the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ModifiedDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SearchingDealerCode As String
    
    ''' <summary>
    ''' iDeptID (8) and iCatID (9) are the members added over ProductSynchronisingSearchRequest.
    ''' They sit after SearchingDealerCode, and strDealerCode moves to Order 10.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public iDeptID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iCatID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Two dealer-code strings are passed: SearchingDealerCode eighth and strDealerCode last. Both
    ''' are Strings, so the compiler cannot catch them being swapped.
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
        Me.SearchingDealerCode = SearchingDealerCode
        Me.iDeptID = iDeptID
        Me.iCatID = iCatID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductSynchronisingSearch011
    
    ''' <summary>
    ''' The response element is named ProductSynchronisingSearch01Response by WrapperName, not by
    ''' the class name. Renaming the class leaves the message unchanged, but changing WrapperName
    ''' does not.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductSynchronisingSearch01Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as passed, so its tables and rows remain shared with the
    ''' caller.
    ''' </summary>
    Public Sub New(ByVal ProductSynchronisingSearch01Result As System.Data.DataSet)
        MyBase.New
        Me.ProductSynchronisingSearch01Result = ProductSynchronisingSearch01Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchForProductSetupTangibleOnly", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductSearchForProductSetupTangibleOnly
    
    ''' <summary>
    ''' SearchString opens the message and strDealerCode closes it at Order 10. The eleven members
    ''' between them mix Strings, Integers and Booleans in the order given here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SearchString As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public AccountCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public IsActive As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ManufactureID As Integer
    
    ''' <summary>
    ''' bShowAll, IsActive and bOnlyTangible are three independent Booleans sent as separate
    ''' elements. How they combine is up to the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public bShowAll As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' bOnlyTangible sits at Order 9, just before strDealerCode. The wrapper name also ends in
    ''' TangibleOnly, but the flag is still sent explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public bOnlyTangible As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order follows the Order numbers: the Booleans come fourth, eighth and tenth, and
    ''' the Integers fill the gaps between them.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchForProductSetupTangibleOnlyResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductSearchForProductSetupTangibleOnly1
    
    ''' <summary>
    ''' The class name ends in 1 while the wrapper element is
    ''' ProductSearchForProductSetupTangibleOnlyResponse. This lets the request and response pair
    ''' exist side by side with distinct type names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductSearchForProductSetupTangibleOnlyResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's DataSet instance as the result, so later changes to it are visible here.
    ''' </summary>
    Public Sub New(ByVal ProductSearchForProductSetupTangibleOnlyResult As System.Data.DataSet)
        MyBase.New
        Me.ProductSearchForProductSetupTangibleOnlyResult = ProductSearchForProductSetupTangibleOnlyResult
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Public Class ProductSynchronisingSearchRequest

    ''' <summary>
    ''' sName (0) and sProductCode (1) are separate members here. ProductSynchronisingSearch01
    ''' combines them into one sNameORProductCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
    Public sName As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
    Public sProductCode As String

    ''' <summary>
    ''' The supplier list is again a single String at Order 2, exactly as in
    ''' ProductSynchronisingSearch01 but shifted by the extra name member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
    Public sSupplierIDList As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
    Public iProductClassID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
    Public iProductTypeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
    Public iManufacturerID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
    Public bActiveOnly As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)> _
    Public ModifiedDate As Date

    ''' <summary>
    ''' SearchingDealerCode (8) and strDealerCode (9) are both dealer-code strings sent as separate
    ''' elements, one after the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)> _
    Public SearchingDealerCode As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)> _
    Public strDealerCode As String

    ''' <summary>
    ''' MyBase.New() with empty parentheses calls the same base constructor as MyBase.New without
    ''' them elsewhere in this file.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Ten positional arguments. The first three are Strings, so sName, sProductCode and
    ''' sSupplierIDList must be passed in exactly this order.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String)
        MyBase.New()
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

<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Public Class ProductSynchronisingSearchResponse

    ''' <summary>
    ''' The DataSet is written inline in the response body. Its serialized form carries the table
    ''' schema alongside the row data, so the receiver can rebuild the tables.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
    Public ProductSynchronisingSearchResult As System.Data.DataSet

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Stores the given DataSet reference as the search result without copying it.
    ''' </summary>
    Public Sub New(ByVal ProductSynchronisingSearchResult As System.Data.DataSet)
        MyBase.New()
        Me.ProductSynchronisingSearchResult = ProductSynchronisingSearchResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchRetailByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductSearchRetailByteRequest
    
    ''' <summary>
    ''' This is the largest request in the file, with seventeen members from Order 0 to 16. Text
    ''' criteria and numeric IDs are interleaved, so Order, not member type, decides where each
    ''' value sits on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    ''' <summary>
    ''' bActive is declared as Integer, so it is sent as a number and can carry values other than 0
    ''' and 1. Callers pass an Integer here, not a Boolean.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sBarcode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sDescription As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDepartmentID As Integer
    
    ''' <summary>
    ''' sAttribute is free text at Order 11, placed between iDepartmentID and iCountryID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer
    
    ''' <summary>
    ''' iProductHandsetID (14) and iProductTariffID (15) are plain Integers. An unset value goes out
    ''' as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seventeen positional arguments. For example, New("a", "b", "c", 7, "acc", 1, 2, 3, ...) sets
    ''' sName="a", sProductCode="b", sManufacturer="c", iSupplierID=7, sAccCode="acc", bActive=1,
    ''' iProductClassID=2 and iProductCategoryID=3. Because the Integers run in long unbroken
    ''' stretches, swapping two of them compiles without any warning.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.sName = sName
        Me.sProductCode = sProductCode
        Me.sManufacturer = sManufacturer
        Me.iSupplierID = iSupplierID
        Me.sAccCode = sAccCode
        Me.bActive = bActive
        Me.iProductClassID = iProductClassID
        Me.iProductCategoryID = iProductCategoryID
        Me.sBarcode = sBarcode
        Me.sDescription = sDescription
        Me.iDepartmentID = iDepartmentID
        Me.sAttribute = sAttribute
        Me.iCountryID = iCountryID
        Me.iSiteID = iSiteID
        Me.iProductHandsetID = iProductHandsetID
        Me.iProductTariffID = iProductTariffID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchRetailByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class ProductSearchRetailByteResponse
    
    ''' <summary>
    ''' The retail search result arrives as base64 text. For example, a 6-byte array is sent as 8
    ''' characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchRetailByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given array reference directly, so the response and the caller share the same
    ''' bytes.
    ''' </summary>
    Public Sub New(ByVal ProductSearchRetailByteResult() As Byte)
        MyBase.New
        Me.ProductSearchRetailByteResult = ProductSearchRetailByteResult
    End Sub
End Class
