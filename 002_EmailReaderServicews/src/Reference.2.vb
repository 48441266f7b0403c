' Holds the wrapped SOAP message shapes used to talk to a remote service: one reply carrying a
' pending-connections DataSet, two product-search requests with their replies, and a
' connection-search request with its reply. Each request class lists its inputs as public fields,
' and the Order value on each field fixes its position inside the wrapper element. Each reply
' class holds a single result, either a DataSet or a byte array written as base64. A caller fills
' a request either through the all-arguments constructor, whose parameter order follows the Order
' numbers, or through the empty constructor followed by field assignments. The wire element names
' come from the attributes and field names, not from the class names, so the trailing 1 on some
' reply classes never appears in the XML.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' IsWrapped set to True puts the body member inside an element named by WrapperName in
''' WrapperNamespace. Those two strings, not the class name, are what the reply XML is matched
''' against, so both must stay exactly as the service writes them.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="SearchEquipmentPendingConnectionsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SearchEquipmentPendingConnectionsResponse

    ''' <summary>
    ''' The element name under the wrapper is taken from this field name, so renaming the field
    ''' changes the XML that is expected. Order 0 makes it the first and only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SearchEquipmentPendingConnectionsResult As System.Data.DataSet

    ''' <summary>
    ''' Leaves the result Nothing, so the object can be created first and filled afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal SearchEquipmentPendingConnectionsResult As System.Data.DataSet)
        MyBase.New
        ' Stores the caller's DataSet reference itself rather than a clone, so later changes to
        ' that DataSet are seen through this field.
        Me.SearchEquipmentPendingConnectionsResult = SearchEquipmentPendingConnectionsResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the byte-array variant of the product search. Its 39 body members match
''' ProductSearchChannelWithConnectionType name for name, type for type and Order for Order, and the
''' two classes differ only in wrapper name. Nothing links the two classes, so an edit to one is not
''' carried over to the other.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="ProductSearchChannelByteWithConnectionType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelByteWithConnectionType

    ''' <summary>
    ''' Order values here run from 0 to 38 without gaps. Changing one number moves that element
    ''' relative to its neighbours in the serialized body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String

    ''' <summary>
    ''' Integer fields are value types and cannot be Nothing. Any field left unassigned goes out as
    ''' 0, so the service gets 0 whether or not the caller meant to set it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String

    ''' <summary>
    ''' bActive is declared Integer, not Boolean, so it is sent as a number, and the constructor
    ''' parameter also takes an Integer.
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

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer

    ''' <summary>
    ''' SearchType is an Integer with no range check here. Whatever number the caller sets is sent
    ''' unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer

    ''' <summary>
    ''' Boolean fields such as this one default to False when left unassigned, which makes an unset
    ''' flag identical on the wire to an explicit False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public FulfillmentSiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public IsPurchasedByCustomer As Boolean

    ''' <summary>
    ''' An unassigned Date field holds Date.MinValue, and that value is serialized like any other
    ''' date, so an unset bound still reaches the service as a concrete date.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateFrom As Date

    ''' <summary>
    ''' Nothing here compares DateTo with DateFrom. The pair is sent exactly as given, even when
    ''' DateTo is earlier.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public DateTo As Date

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public PurchasedCustomerID As Integer

    ''' <summary>
    ''' String fields default to Nothing until assigned, unlike the Integer and Boolean fields,
    ''' which always carry a value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DealerCode As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=37)>  _
    Public ConnectionTypeID As Integer

    ''' <summary>
    ''' Last body member at Order 38. It is also the last constructor parameter, which keeps the two
    ''' sequences aligned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=38)>  _
    Public bprepay As Boolean

    ''' <summary>
    ''' After this constructor every Integer is 0, every Boolean is False, every Date is
    ''' Date.MinValue and every String is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Takes one argument per field in the Order sequence, from sName first to bprepay last. Many
    ''' neighbouring parameters are Integer, so swapping two of them still compiles but sends each
    ''' value under the other element. For example, passing a site ID in the ChannelID slot builds
    ''' without error, yet the service reads it as ChannelID.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean)
        MyBase.New
        ' Me. is required on each line because every parameter shadows the field of the same name;
        ' without it, the assignment would set the parameter to itself.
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
        Me.FulfillmentSiteID = FulfillmentSiteID
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        ' Date is a value type, so DateFrom and DateTo receive copies. Later changes to the
        ' caller's variables do not affect the stored values.
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerCode = DealerCode
        Me.ConnectionTypeID = ConnectionTypeID
        Me.bprepay = bprepay
    End Sub
End Class

''' <summary>
''' Reply wrapper ProductSearchChannelByteWithConnectionTypeResponse maps to this class despite its
''' name ending in 1. Its single body member holds raw result bytes instead of a DataSet.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="ProductSearchChannelByteWithConnectionTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelByteWithConnectionType1

    ''' <summary>
    ''' DataType base64Binary makes XML serialization write and read the array as base64 text. For
    ''' example, a three-byte array 1, 2, 3 appears as the four characters AQID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchChannelByteWithConnectionTypeResult() As Byte

    ''' <summary>
    ''' Leaves the array Nothing, which is different from a zero-length array. Code reading the
    ''' result has to handle both.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Keeps the caller's array reference and makes no copy, so changing the array afterwards
    ''' changes what this field holds.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelByteWithConnectionTypeResult() As Byte)
        MyBase.New
        Me.ProductSearchChannelByteWithConnectionTypeResult = ProductSearchChannelByteWithConnectionTypeResult
    End Sub
End Class

''' <summary>
''' Request wrapper for the DataSet variant of the product search. Its fields, types and Order
''' numbers match the byte variant one for one, and only the wrapper name differs.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="ProductSearchChannelWithConnectionType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelWithConnectionType

    ''' <summary>
    ''' As in the byte variant, the field name becomes the element name under the wrapper, and Order
    ''' 0 places it first.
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
    ''' Integer like its twin in the byte variant, so both product-search requests send this flag as
    ''' a number.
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

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public FulfillmentSiteID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public IsPurchasedByCustomer As Boolean

    ''' <summary>
    ''' Same defaulting as elsewhere: an unassigned DateFrom is sent as Date.MinValue.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateFrom As Date

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public DateTo As Date

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public PurchasedCustomerID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DealerCode As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=37)>  _
    Public ConnectionTypeID As Integer

    ''' <summary>
    ''' Order 38 closes the body here too, and it is the last constructor argument.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=38)>  _
    Public bprepay As Boolean

    ''' <summary>
    ''' Gives the same defaults as the byte variant's empty constructor: zeros, False, Date.MinValue
    ''' and Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Its parameter list is identical to the byte variant's constructor, so an argument list
    ''' written for one compiles unchanged against the other. Only the class chosen decides which
    ''' wrapper name is sent.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean)
        MyBase.New
        ' Each parameter is copied into its same-named field, and Me. separates the field from the
        ' shadowing parameter.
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
        Me.FulfillmentSiteID = FulfillmentSiteID
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerCode = DealerCode
        Me.ConnectionTypeID = ConnectionTypeID
        Me.bprepay = bprepay
    End Sub
End Class

''' <summary>
''' The wire name is ProductSearchChannelWithConnectionTypeResponse even though the class name ends
''' in 1. It is the DataSet counterpart of ProductSearchChannelByteWithConnectionType1.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="ProductSearchChannelWithConnectionTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelWithConnectionType1

    ''' <summary>
    ''' Holds the reply as a DataSet deserialized from the XML body. Order 0 makes it the only body
    ''' part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductSearchChannelWithConnectionTypeResult As System.Data.DataSet

    ''' <summary>
    ''' The result stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal ProductSearchChannelWithConnectionTypeResult As System.Data.DataSet)
        MyBase.New
        ' Stores the reference passed in, so the field and the caller share the same DataSet.
        Me.ProductSearchChannelWithConnectionTypeResult = ProductSearchChannelWithConnectionTypeResult
    End Sub
End Class

''' <summary>
''' Connection-search request whose body carries 17 values at Order 0 to 16, plus an authentication
''' object that travels outside the body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="SearchConnectionsWithNetworkTrasactionIDByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SearchConnectionsWithNetworkTrasactionIDByte

    ''' <summary>
    ''' MessageHeaderAttribute places this object in the SOAP header rather than the body, which is
    ''' why it has no Order value. It is the only header field among these classes, and its field
    ''' name matches its type name.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer

    ''' <summary>
    ''' DateFrom and DateTo are adjacent Date fields with no ordering check between them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date

    ''' <summary>
    ''' String inputs such as this one are Nothing unless assigned, and they are sent as given,
    ''' without trimming or format checks in this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public PhoneNumber As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IMEI As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ConnectionStatusID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer

    ''' <summary>
    ''' AllConnection defaults to False when left unassigned, so it is sent as False unless set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public AllConnection As Boolean

    ''' <summary>
    ''' The element name comes from this field name exactly as spelled, so renaming the field
    ''' changes the element the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String

    ''' <summary>
    ''' dtDisconnecteDateFrom and dtDisconnectedDateTo differ in spelling beyond From and To, and
    ''' each spelling is its own element name, so code that sets them must use each name as written.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date

    ''' <summary>
    ''' Integer with no default other than 0, so an unset employee ID is sent as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public LogedInEmployeeID As Integer

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bOnlyDespatchedConnection As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public DealerCode As String

    ''' <summary>
    ''' Last body member at Order 16, and it is also the constructor's last parameter.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public IsNetworkIntegTransaction As Boolean

    ''' <summary>
    ''' Leaves the header field Nothing along with the usual body defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The header object comes first, then the 17 body values in Order sequence. DateFrom with
    ''' DateTo, and the two disconnection dates, sit side by side with the same type, so a swapped
    ''' pair compiles and is sent reversed.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean)
        MyBase.New
        ' Stores the reference to the header object passed in, and the other assignments fill the
        ' body fields in declared order.
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.ConnectionStatusID = ConnectionStatusID
        Me.SiteID = SiteID
        Me.AllConnection = AllConnection
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        Me.DealerCode = DealerCode
        Me.IsNetworkIntegTransaction = IsNetworkIntegTransaction
    End Sub
End Class

''' <summary>
''' Reply wrapper SearchConnectionsWithNetworkTrasactionIDByteResponse maps to this class, and its
''' only body member is a byte array.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="SearchConnectionsWithNetworkTrasactionIDByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SearchConnectionsWithNetworkTrasactionIDByte1

    ''' <summary>
    ''' As in the product-search byte reply, base64Binary makes the array travel as base64 text, so
    ''' every three bytes become four characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SearchConnectionsWithNetworkTrasactionIDByteResult() As Byte

    ''' <summary>
    ''' The result array stays Nothing until the reply fills it or a caller assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal SearchConnectionsWithNetworkTrasactionIDByteResult() As Byte)
        MyBase.New
        ' Stores the array reference without copying, so the field and the caller share one array.
        Me.SearchConnectionsWithNetworkTrasactionIDByteResult = SearchConnectionsWithNetworkTrasactionIDByteResult
    End Sub
End Class
