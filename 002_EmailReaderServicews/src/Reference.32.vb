' Defines the SOAP message shapes a client uses to call three product-search operations and read
' their replies. Each operation has a request class whose public fields become ordered elements
' inside a named wrapper element, and a reply class with one result field. The three requests
' share the same leading search criteria and differ only in a few added fields, which shift the
' positions of the fields after them. Two replies return a DataSet, and the third returns raw
' bytes carried as base64 text. No class holds any logic: a caller fills a request, sends it
' through the service channel, and reads the single result field from the reply.
Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Because IsWrapped is true, all body fields are serialized as child elements of one element named
''' by WrapperName in WrapperNamespace, and the service matches the request by that wrapper name.
''' DebuggerStepThrough makes the debugger step over this class's constructors, and EditorBrowsable
''' Advanced hides the type from default IntelliSense lists.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannel", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelRequest
    
    ''' <summary>
    ''' Each body field carries the shared namespace and an Order, and the fields are written in
    ''' ascending Order. Here that runs from 0 for sName to 35 for DealerCode, 36 fields in all.
    ''' Renumbering a field, or inserting one without shifting the rest, changes the element
    ''' sequence the service receives.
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
    ''' Despite its prefix, this field is typed Integer, so it goes on the wire as a number and not
    ''' as a true/false value; callers must pass whatever integer the service expects.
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
    ''' This is sent as a plain Integer; nothing here limits it to a set of values, so any range
    ''' check happens on the service side or not at all.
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
    ''' Boolean and Integer fields are value types and can never be Nothing, so a field the caller
    ''' never sets is still sent, as False or 0.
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
    Public IsPurchasedByCustomer As Boolean
    
    ''' <summary>
    ''' DateFrom and DateTo are non-nullable Date fields. When left unset they keep Date.MinValue
    ''' and are serialized with that value, so a service cannot tell an unset date from a real one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public PurchasedCustomerID As Integer
    
    ''' <summary>
    ''' DealerCode is the last body member (Order 35). String fields left unset stay Nothing, unlike
    ''' the value-type fields above.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' The empty constructor leaves every string as Nothing and every numeric, Boolean and Date
    ''' field at its default. This lets a request be created empty and filled field by field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters are positional and match the field Order exactly, 36 in all. Many neighbours
    ''' share the same type, for example iSiteID, iProductHandsetID and iProductTariffID are all
    ''' Integer, so swapping two arguments compiles cleanly but sends the values under the wrong
    ''' elements.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
        MyBase.New
        ' The Me qualifier is required because each parameter has the same name as its field and
        ' would otherwise hide it; without it, the assignment would write the parameter to itself
        ' and leave the field at its default.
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
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for the first search. Its wrapper element name is the request wrapper name plus Response,
''' and the whole reply body is the single DataSet field below.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelResponse
    
    ''' <summary>
    ''' The search result arrives as a DataSet, so the caller reads tables and rows by name from it.
    ''' The shape of those tables is defined by the service, not by anything in this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductSearchChannelResult As System.Data.DataSet
    
    ''' <summary>
    ''' Used when the reply is built empty and its result field is filled afterwards, as happens
    ''' when a reply is read from the wire.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as given; because DataSet is a reference type, later changes to
    ''' that object are visible through this field.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelResult As System.Data.DataSet)
        MyBase.New
        Me.ProductSearchChannelResult = ProductSearchChannelResult
    End Sub
End Class

''' <summary>
''' Request for the fulfillment-site variant of the channel search. It carries the same fields as
''' ProductSearchChannelRequest plus FulfillmentSiteID, 37 fields ordered 0 to 36. Its class name
''' has no Request suffix, but only WrapperName decides the element name on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelWithFulfillmentSiteID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelWithFulfillmentSiteID
    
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
    
    ''' <summary>
    ''' FulfillmentSiteID is placed at Order 31, right after BusinessTypeID. Every later field moves
    ''' up by one compared with the first request: IsPurchasedByCustomer goes from 31 to 32, and
    ''' DealerCode from 35 to 36.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public FulfillmentSiteID As Integer
    
    ''' <summary>
    ''' Must keep Order 32 in this class. Copying the numbers from the first request would give two
    ''' fields the same Order and make the element sequence ambiguous.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public IsPurchasedByCustomer As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public PurchasedCustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves FulfillmentSiteID at 0, like every other unset Integer, and that 0 is sent to the
    ''' service as a value.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same argument list as the first request's constructor except that FulfillmentSiteID comes
    ''' between BusinessTypeID and IsPurchasedByCustomer. Code written against the first constructor
    ''' must add an argument at that position, not at the end.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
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
        ' This is the only assignment not found in the first request's constructor; every other
        ' line copies the matching parameter exactly as before.
        Me.FulfillmentSiteID = FulfillmentSiteID
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' The class name ends in 1 while the wrapper is named ...Response, so the class cannot be found by
''' searching for the wire name. Renaming the class does not change the XML, but changing
''' WrapperName does.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelWithFulfillmentSiteIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchChannelWithFulfillmentSiteID1
    
    ''' <summary>
    ''' As in the first reply, the result is a single DataSet, read from the one body element at
    ''' Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductSearchChannelWithFulfillmentSiteIDResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's DataSet reference without copying it.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelWithFulfillmentSiteIDResult As System.Data.DataSet)
        MyBase.New
        Me.ProductSearchChannelWithFulfillmentSiteIDResult = ProductSearchChannelWithFulfillmentSiteIDResult
    End Sub
End Class

''' <summary>
''' Request for the variant that returns bytes instead of a DataSet. It adds SaleDate, ExchangeRate
''' and FulfillmentSiteID after BusinessTypeID, so it has 39 fields ordered 0 to 38.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchWithFCColumnWithFulfillmentSiteID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchWithFCColumnWithFulfillmentSiteID
    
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
    
    ''' <summary>
    ''' SaleDate takes Order 31, which pushes FulfillmentSiteID here to 33; in the fulfillment-site
    ''' request above it sits at 31. Like the other Date fields, it is sent as Date.MinValue if
    ''' never set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public SaleDate As Date
    
    ''' <summary>
    ''' ExchangeRate is a Decimal, so it keeps exact base-10 digits on the wire rather than a binary
    ''' floating-point value. It defaults to 0 when not supplied, and nothing here rejects a zero or
    ''' negative rate.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public ExchangeRate As Decimal
    
    ''' <summary>
    ''' Order 33 here, because SaleDate and ExchangeRate come first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public FulfillmentSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public IsPurchasedByCustomer As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=37)>  _
    Public PurchasedCustomerID As Integer
    
    ''' <summary>
    ''' DealerCode closes this request at Order 38, three places after its Order 35 in the first
    ''' request, one for each of the three added fields.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=38)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves SaleDate at Date.MinValue and ExchangeRate at 0, besides the defaults shared with the
    ''' other requests.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' 39 positional parameters in field Order. SaleDate, ExchangeRate and FulfillmentSiteID are
    ''' placed after BusinessTypeID, and the first two have types unlike their neighbours, so a
    ''' misplaced argument there may fail to compile. The Integer and Date runs still accept swaps
    ''' without error.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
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
        ' SaleDate and ExchangeRate, assigned here and on the next line, appear in no other
        ' request class in this file.
        Me.SaleDate = SaleDate
        Me.ExchangeRate = ExchangeRate
        Me.FulfillmentSiteID = FulfillmentSiteID
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for the variant above. Its class name ends in 1 while its wrapper name ends in Response,
''' and its only body member is a byte array rather than a DataSet.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchWithFCColumnWithFulfillmentSiteIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ProductSearchWithFCColumnWithFulfillmentSiteID1
    
    ''' <summary>
    ''' The base64Binary data type makes the array travel as base64 text inside one element, so
    ''' every 3 bytes become 4 characters; for example, a 300-byte result is sent as 400 characters.
    ''' The meaning of the decoded bytes is not defined in this class, so the caller must interpret
    ''' them itself.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchWithFCColumnWithFulfillmentSiteIDResult() As Byte
    
    ''' <summary>
    ''' Leaves the byte array as Nothing until it is assigned, so readers should check for Nothing
    ''' before using its Length.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Array assignment in Visual Basic copies only the reference, so this field and the caller's
    ''' variable share the same byte array, and changes made through either one are visible to both.
    ''' </summary>
    Public Sub New(ByVal ProductSearchWithFCColumnWithFulfillmentSiteIDResult() As Byte)
        MyBase.New
        Me.ProductSearchWithFCColumnWithFulfillmentSiteIDResult = ProductSearchWithFCColumnWithFulfillmentSiteIDResult
    End Sub
End Class
