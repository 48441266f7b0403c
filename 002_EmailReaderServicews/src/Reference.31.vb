' Defines the wrapped request and response message shapes for three product-search operations, so
' that a client proxy can send the search filters as ordered XML body elements and get back one
' binary payload per call. Each request class holds its filters as public fields, and each
' response class holds only a byte array that is written as base64 text. Every type has a
' parameterless constructor and a constructor that copies its arguments into the fields in
' declaration order. Field names, Order values and namespaces together fix the wire format, so the
' sending and receiving sides must match on all three.
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Request for the ProductSearchRetailByte2 operation. Because IsWrapped is true, the eighteen
''' fields are written as child elements inside one wrapper element named by WrapperName, in the
''' sequence given by their Order values 0 through 17. EditorBrowsable Advanced hides the type from
''' default IntelliSense lists, and DebuggerStepThrough makes the debugger step over its
''' constructors.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchRetailByte2", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchRetailByte2Request
    
    ''' <summary>
    ''' No Name is given on any MessageBodyMember here, so each element takes its field name.
    ''' Renaming a field such as sName therefore changes the element the receiving side looks for,
    ''' even though the VB code still compiles.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    ''' <summary>
    ''' Despite the b prefix, this filter is sent as an Integer element, not as a Boolean. Callers
    ''' must pass a number.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public iProductTypeID As Integer
    
    ''' <summary>
    ''' In this request, iProductTypeID sits at Order 8, which moves sBarcode to 9 and sDescription
    ''' to 10. In the two ChannelForNetDelaers and WithFCColumn requests, which have no
    ''' iProductTypeID, sBarcode is at 8. Code that copies values between these classes must match
    ''' fields by name, not by position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sBarcode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sDescription As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public iDepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public sAttribute As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iCountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductHandsetID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public iProductTariffID As Integer
    
    ''' <summary>
    ''' This is the last body element at Order 17. It is spelled strDealerCode here, while the other
    ''' two requests use DealerCode, so the wire element names differ between the operations.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Parameterless constructor used when a message is built or read field by field. Fields that
    ''' are not set keep their type defaults: strings are Nothing and the Integer filters are 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies all eighteen arguments into the fields of the same name. The parameter list follows
    ''' the Order sequence, so the nth argument fills the element at Order n-1. For example,
    ''' iSupplierID is the fourth argument and is written at Order 3. Strings are stored as
    ''' references.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.sName = sName
        Me.sProductCode = sProductCode
        Me.sManufacturer = sManufacturer
        Me.iSupplierID = iSupplierID
        Me.sAccCode = sAccCode
        Me.bActive = bActive
        Me.iProductClassID = iProductClassID
        Me.iProductCategoryID = iProductCategoryID
        Me.iProductTypeID = iProductTypeID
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

''' <summary>
''' Response for ProductSearchRetailByte2. The wrapper element takes its name from WrapperName, and
''' it holds a single body element whose content is the whole search result as bytes. This class
''' does not interpret the bytes.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchRetailByte2Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchRetailByte2Response
    
    ''' <summary>
    ''' XmlElement with DataType base64Binary tells XmlSerializer to write this array as base64
    ''' text. Every 3 bytes become 4 characters, so a 6-byte result travels as 8 characters and a
    ''' 7-byte result as 12, with padding.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchRetailByte2Result() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference passed in, not a copy of the bytes. Changes the caller later
    ''' makes to the same array are visible through this field.
    ''' </summary>
    Public Sub New(ByVal ProductSearchRetailByte2Result() As Byte)
        MyBase.New
        Me.ProductSearchRetailByte2Result = ProductSearchRetailByte2Result
    End Sub
End Class

''' <summary>
''' Request for the ProductSearchChannelForNetDelaers operation, with the operation name spelled
''' exactly as it is on the wire. It has thirty-seven body elements at Order 0 through 36. It shares
''' the first sixteen filter fields with the retail request, minus iProductTypeID, and then adds
''' channel, pricing, tariff, customer and date filters.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelForNetDelaers", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelForNetDelaersRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sBarcode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sDescription As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer
    
    ''' <summary>
    ''' From SearchType onward, the fields are absent from the retail request. Order values 16 to 36
    ''' here must stay contiguous and unique. If two members share an Order, the element sequence
    ''' depends on the serializer instead of on this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer
    
    ''' <summary>
    ''' A Boolean body element. Unlike bActive, this flag is sent as true or false text.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer
    
    ''' <summary>
    ''' SaleDate, DateFrom and DateTo are non-nullable Date values. When the parameterless
    ''' constructor is used and they are never assigned, they keep Date.MinValue, and that value is
    ''' still serialized, not left out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public SaleDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public IsPurchasedByCustomer As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public PurchasedCustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Parameterless constructor. With it, every Integer filter is 0, every Boolean is False and
    ''' every Date is Date.MinValue until the caller sets them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirty-seven parameters, assigned one to one into the fields in Order sequence: sName fills
    ''' Order 0 and DealerCode fills Order 36. Because many neighbouring parameters are Integer,
    ''' swapping two of them compiles without error but sends the values under the wrong element
    ''' names.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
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
        Me.SearchType = SearchType
        Me.ChannelID = ChannelID
        Me.StockSiteID = StockSiteID
        Me.ConnectionDuration = ConnectionDuration
        Me.ManufacturerID = ManufacturerID
        Me.NetworkID = NetworkID
        Me.ServiceProviderID = ServiceProviderID
        Me.ProductID = ProductID
        Me.PriceTypeID = PriceTypeID
        Me.ConnectionDefinitionID = ConnectionDefinitionID
        Me.IsSharerTariff = IsSharerTariff
        Me.TariffType = TariffType
        Me.CustomerID = CustomerID
        Me.TrackableNumber = TrackableNumber
        Me.BusinessTypeID = BusinessTypeID
        Me.SaleDate = SaleDate
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Response wrapper for ProductSearchChannelForNetDelaers. Like the other two responses, it carries
''' one byte array as its only body element.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelForNetDelaersResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelForNetDelaersResponse
    
    ''' <summary>
    ''' Sent as base64Binary text. For example, a 300-byte result becomes exactly 400 characters,
    ''' because 300 is a multiple of 3 and needs no padding.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchChannelForNetDelaersResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the given array. No length or null check is made here.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelForNetDelaersResult() As Byte)
        MyBase.New
        Me.ProductSearchChannelForNetDelaersResult = ProductSearchChannelForNetDelaersResult
    End Sub
End Class

''' <summary>
''' Request for the ProductSearchWithFCColumn operation. It matches the ChannelForNetDelaers request
''' field for field, except that it inserts an extra Decimal ExchangeRate at Order 32, for
''' thirty-eight body elements at Order 0 through 37.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchWithFCColumn", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchWithFCColumnRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sBarcode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sDescription As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public SaleDate As Date
    
    ''' <summary>
    ''' ExchangeRate takes Order 32, after SaleDate. This pushes IsPurchasedByCustomer from 32 to
    ''' 33, DateFrom to 34, DateTo to 35, PurchasedCustomerID to 36 and DealerCode from 36 to 37,
    ''' compared with the ChannelForNetDelaers request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public ExchangeRate As Decimal
    
    ''' <summary>
    ''' From here on, each Order value is one higher than in the ChannelForNetDelaers request
    ''' because of the inserted ExchangeRate element. A field added anywhere in this class would
    ''' likewise shift every later element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public IsPurchasedByCustomer As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public PurchasedCustomerID As Integer
    
    ''' <summary>
    ''' DealerCode is the last element, at Order 37. As in ProductSearchChannelForNetDelaersRequest,
    ''' it is spelled DealerCode, not strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=37)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Parameterless constructor. ExchangeRate starts at 0D, and the other fields take their type
    ''' defaults as in the other requests.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirty-eight parameters in Order sequence. ExchangeRate is the thirty-third argument,
    ''' between SaleDate and IsPurchasedByCustomer. Callers adapting a call from the
    ''' ChannelForNetDelaers constructor must insert it there. Otherwise, the later Boolean and Date
    ''' arguments will not line up and the call fails to compile.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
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
        Me.SearchType = SearchType
        Me.ChannelID = ChannelID
        Me.StockSiteID = StockSiteID
        Me.ConnectionDuration = ConnectionDuration
        Me.ManufacturerID = ManufacturerID
        Me.NetworkID = NetworkID
        Me.ServiceProviderID = ServiceProviderID
        Me.ProductID = ProductID
        Me.PriceTypeID = PriceTypeID
        Me.ConnectionDefinitionID = ConnectionDefinitionID
        Me.IsSharerTariff = IsSharerTariff
        Me.TariffType = TariffType
        Me.CustomerID = CustomerID
        Me.TrackableNumber = TrackableNumber
        Me.BusinessTypeID = BusinessTypeID
        Me.SaleDate = SaleDate
        Me.ExchangeRate = ExchangeRate
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Response wrapper for ProductSearchWithFCColumn, holding one binary result element in the same
''' form as the other two responses.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchWithFCColumnResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchWithFCColumnResponse
    
    ''' <summary>
    ''' Written as base64Binary text, so a payload of n bytes becomes 4 times the ceiling of n/3
    ''' characters. For example, 10 bytes become 16 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchWithFCColumnResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as the result without copying or checking it.
    ''' </summary>
    Public Sub New(ByVal ProductSearchWithFCColumnResult() As Byte)
        MyBase.New
        Me.ProductSearchWithFCColumnResult = ProductSearchWithFCColumnResult
    End Sub
End Class
