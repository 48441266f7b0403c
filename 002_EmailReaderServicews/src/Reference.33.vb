' Defines three pairs of wrapped SOAP message contracts for a product search service. Each request
' class carries a long fixed list of search values as ordered body members, and each matching
' response class carries a single byte array result. A caller fills a request through the
' parameterless constructor and field assignments, or through the positional constructor. WCF then
' writes the fields, in ascending Order, as child elements of the wrapper element named on the
' class, and reads the response's byte array back the same way. The three request layouts share
' their first 31 members (sName through BusinessTypeID) and their last five (IsPurchasedByCustomer
' through DealerCode); they differ only in whether SaleDate, FulfillmentSiteID and ExchangeRate
' sit between those groups. With Option Strict On every argument must already match its declared
' type, so a Long ID needs CInt and a text date must be parsed before it can be passed.
Option Strict On
Option Explicit On



''' <summary>
''' Request contract for the wrapper element named in its MessageContractAttribute. IsWrapped:=true
''' places all 39 body members inside that one element in the wrapper namespace. Compared with
''' ProductSearchChannelByteWithFulfillmentSiteID, it adds SaleDate at Order 31 and ExchangeRate at
''' Order 33, which moves FulfillmentSiteID to 32 and the shared tail to 34 through 38.
''' DebuggerStepThrough makes the debugger step over its constructors. EditorBrowsable Advanced lets
''' the editor hide the type from member lists, depending on editor settings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelForNetDelaersWithFulfillmentSiteID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelForNetDelaersWithFulfillmentSiteID
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sBarcode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sDescription As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDepartmentID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public SaleDate As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public FulfillmentSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public ExchangeRate As Decimal
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public IsPurchasedByCustomer As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public DateFrom As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DateTo As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=37)>  _
    Public PurchasedCustomerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=38)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its type default until assigned: Nothing for the strings, 0 for the
    ''' Integer IDs, False for the Booleans, 0D for ExchangeRate and Date.MinValue for the three
    ''' Date fields. Because Integer, Boolean, Date and Decimal are value types, an unassigned
    ''' numeric filter is still sent with its default value (for example 0) rather than left out.
    ''' </summary>
    Public Sub New()
        ' The class declares no Inherits, so MyBase.New runs Object's constructor and does nothing
        ' more.
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Positional constructor taking one argument per body member, in the same order as the Order
    ''' values, 39 in all. Many adjacent parameters are Integer, so swapping ChannelID and
    ''' StockSiteID still compiles and silently sends each ID in the other's element; named
    ''' arguments such as ChannelID:=5 guard against that. Adding, removing or reordering a member
    ''' means changing the field list, this signature and every caller together.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal FulfillmentSiteID As Integer, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
        MyBase.New()
        ' Each parameter has the same name as the field it fills and shadows that field inside the
        ' constructor. The Me. qualifier is therefore what reaches the field; without it the line
        ' would assign the parameter to itself and the field would stay Nothing.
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
        ' SaleDate and ExchangeRate exist only in this request class, so code that builds all
        ' three requests from one set of values has to supply these two just for this one.
        Me.SaleDate = SaleDate
        ' FulfillmentSiteID is assigned between SaleDate and ExchangeRate, matching its Order 32
        ' between them. ProductSearchChannelByteWithFulfillmentSiteID also carries it, but at
        ' Order 31, so the same member sits at a different position in each layout.
        Me.FulfillmentSiteID = FulfillmentSiteID
        ' ExchangeRate is Decimal, so a value such as 1.25 keeps its exact decimal digits. Under
        ' Option Strict On a Double must first go through CDec before it can be passed here.
        Me.ExchangeRate = ExchangeRate
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        ' DateFrom and DateTo are copied exactly as given, including each value's Kind. Kind
        ' decides whether the XML date text carries a local offset, a UTC marker or no zone at
        ' all. Nothing here checks that DateFrom comes before DateTo.
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        ' The order of these assignments has no effect on the message; only the Order values on
        ' the fields decide the element sequence, with DealerCode last at 38.
        Me.DealerCode = DealerCode
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelForNetDelaersWithFulfillmentSiteID1
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult() As Byte
    
    ''' <summary>
    ''' Response contract paired with the request above. Its wrapper element name is the request's
    ''' wrapper name with Response appended. The trailing 1 is what separates its class name from
    ''' the request class, which holds the unsuffixed name. After this constructor the result array
    ''' is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as the result; the bytes are not copied, so later changes
    ''' the caller makes to that array show through this field too.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult() As Byte)
        MyBase.New()
        ' This single member travels in the XML body as base64 text, as its XmlElementAttribute
        ' DataType of base64Binary sets. For example, a three-byte array becomes four characters.
        ' This class never interprets the bytes; readers get the raw array back.
        Me.ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult = ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelByteRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sBarcode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sDescription As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDepartmentID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public IsPurchasedByCustomer As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public DateFrom As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateTo As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public PurchasedCustomerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Request contract with 36 body members, Order 0 to 35: the shared 31 search fields followed
    ''' directly by IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID and DealerCode. It
    ''' has no SaleDate, FulfillmentSiteID or ExchangeRate. Its wrapper name lacks the Request
    ''' suffix that the class name has, because the element name on the wire comes from the
    ''' attribute, not from the class.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Takes 36 arguments in Order sequence. Its parameter list is the first request's list minus
    ''' SaleDate, FulfillmentSiteID and ExchangeRate. A call copied from either other request
    ''' constructor fails to compile on the argument count until the extra values are removed, and
    ''' after that the remaining positions still have to be checked against this order.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
        MyBase.New()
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
        ' IsPurchasedByCustomer follows BusinessTypeID directly here, matching its Order 31 in
        ' this class. The two FulfillmentSiteID variants put it at Order 34 and 32, so the element
        ' sequence differs for each operation even though the member names are shared.
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        ' Once this line runs, all 36 members hold the caller's values with no checks or
        ' normalisation. An empty DealerCode, a zero ID or a DateTo earlier than DateFrom is sent
        ' exactly as given.
        Me.DealerCode = DealerCode
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelByteResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchChannelByteResult() As Byte
    
    ''' <summary>
    ''' Response partner of ProductSearchChannelByteRequest, matched by the wrapper name
    ''' ProductSearchChannelByteResponse. Its class name already ends in Response, so unlike the
    ''' other two response classes it has no numeric suffix. The result array stays Nothing after
    ''' this constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Only the reference is kept here. Code that must keep the bytes independent of this message
    ''' object should clone the array before changing it.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelByteResult() As Byte)
        MyBase.New()
        ' The array goes into the XML as base64 text because of the base64Binary DataType on the
        ' field, the same encoding as the other two results.
        Me.ProductSearchChannelByteResult = ProductSearchChannelByteResult
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelByteWithFulfillmentSiteID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelByteWithFulfillmentSiteID
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sBarcode As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sDescription As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDepartmentID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public FulfillmentSiteID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public IsPurchasedByCustomer As Boolean
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateFrom As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public DateTo As Date
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public PurchasedCustomerID As Integer
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Request contract with 37 members: the shared 31, then FulfillmentSiteID at Order 31, then
    ''' the shared tail at Order 32 to 36. It is the ProductSearchChannelByteRequest layout plus one
    ''' site ID, and unlike the first request class it has no SaleDate or ExchangeRate.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Takes 37 arguments, with FulfillmentSiteID as the 32nd, right after BusinessTypeID. Both are
    ''' Integer, so swapping them compiles: passing BusinessTypeID 2 and FulfillmentSiteID 7 in
    ''' reversed places would send 7 as the business type and 2 as the site.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
        MyBase.New()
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
        ' Assigns the one member that sets this class apart from ProductSearchChannelByteRequest.
        ' An argument of 0 still produces a FulfillmentSiteID element holding 0, because the
        ' Integer field cannot be Nothing.
        Me.FulfillmentSiteID = FulfillmentSiteID
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        ' DealerCode is the last member at Order 36. As a String it is the kind of member that can
        ' be left Nothing, while each Integer, Boolean and Date member always carries a value.
        Me.DealerCode = DealerCode
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelByteWithFulfillmentSiteIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelByteWithFulfillmentSiteID1
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchChannelByteWithFulfillmentSiteIDResult() As Byte
    
    ''' <summary>
    ''' Response partner of ProductSearchChannelByteWithFulfillmentSiteID, matched by the wrapper
    ''' name that adds Response to the request's wrapper name. The trailing 1 separates it from the
    ''' request class holding the unsuffixed name. The result array is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's own array instance as the result; nothing is copied or checked, so an
    ''' empty or Nothing array is stored as it is.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelByteWithFulfillmentSiteIDResult() As Byte)
        MyBase.New()
        ' As in the other two responses, this is the only body member, at Order 0, and it is
        ' written as base64 text inside its element.
        Me.ProductSearchChannelByteWithFulfillmentSiteIDResult = ProductSearchChannelByteWithFulfillmentSiteIDResult
    End Sub
End Class
