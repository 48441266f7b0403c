' Gives the email reader service typed access to the wsMainSoap SOAP operations for product
' searches, employees, login audits and dealer managers, through a WCF ClientBase channel. Each
' operation comes as a synchronous member and an Async member, and every member that implements
' the interface passes its arguments unchanged to MyBase.Channel, which serializes the call and
' returns the deserialized reply or throws. Operations whose contract uses a wrapped request
' object also get a public overload with flat parameters. That overload fills a new request
' instance and calls back in through the interface member, so both entry points reach the channel
' by the same route. Synchronous flat overloads return only the result field of the response,
' while Async flat overloads return the whole response wrapper. None of these members keeps state
' of its own, so opening, closing and reuse of the connection follow the ClientBase rules.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Request-object form of the fulfillment-site product search; it hands the caller's request
    ''' object to the channel unaltered and returns the channel's task. It is marked Advanced so
    ''' editors can hide it in favour of the flat overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelByte2Async(ByVal request As EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID1) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByte2Async
        Return MyBase.Channel.ProductSearchChannelByte2Async(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that packs 37 arguments into a ProductSearchChannelByteWithFulfillmentSiteID
    ''' request, then returns the task for the whole ProductSearchChannelByteWithFulfillmentSiteID1
    ''' response. The caller must read the result from that response after awaiting.
    ''' </summary>
    Public Function ProductSearchChannelByte2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID1)
        ' A fresh request is built on every call, so no search criteria carry over from an earlier
        ' call on the same client.
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        ' bActive is an Integer here even though the name suggests a Boolean, while IsSharerTariff
        ' and IsPurchasedByCustomer are Booleans. Pass whatever integer the service expects,
        ' because no conversion happens on this side.
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        ' Many neighbouring parameters are Integers, so two swapped arguments still compile under
        ' Option Strict and send wrong criteria without any error. Each assignment must pair a
        ' parameter with the field of the same name.
        inValue.SearchType = SearchType
        inValue.ChannelID = ChannelID
        inValue.StockSiteID = StockSiteID
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        ' DateFrom and DateTo are Date value types and can never be Nothing. A caller who passes
        ' Nothing gets Date.MinValue (1 January of year 1), and that value goes to the service as
        ' is.
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Casting Me to the service interface dispatches to the member that implements
        ' ProductSearchChannelByte2Async, which is the request-object form above. That member
        ' forwards to the channel, so both overloads reach the service by one path. The task is
        ' returned without awaiting, so any exception from the call shows up when the task is
        ' awaited.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelByte2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Synchronous request-object form of the connection-type product search; it blocks until the
    ''' channel returns the response or throws. The byte payload stays inside the response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelByConnectionTypeByte(ByVal request As EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteRequest) As EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteResponse Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByConnectionTypeByte
        Return MyBase.Channel.ProductSearchChannelByConnectionTypeByte(request)
    End Function
    
    ''' <summary>
    ''' Flat synchronous overload that takes the same 37 criteria as ProductSearchChannelByte2Async
    ''' plus ConnectionTypeID, and returns only the Byte array from the response. Nothing here
    ''' interprets the bytes.
    ''' </summary>
    Public Function ProductSearchChannelByConnectionTypeByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer) As Byte()
        ' The request object lives only for this call, so the caller never sees the request that
        ' was sent.
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteRequest = New EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteRequest()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.SearchType = SearchType
        inValue.ChannelID = ChannelID
        inValue.StockSiteID = StockSiteID
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' ConnectionTypeID is the only field this request adds over the fulfillment-site search;
        ' every other assignment matches the one in ProductSearchChannelByte2Async.
        inValue.ConnectionTypeID = ConnectionTypeID
        ' The interface call routes through the request-object overload to MyBase.Channel.
        ' ClientBase opens the channel on first use if it is not yet open, so this line can also
        ' throw connection errors.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteResponse = CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelByConnectionTypeByte(inValue)
        ' Only the Byte array result is handed back, and the rest of the response wrapper is
        ' dropped. If the service returns no array, the caller receives Nothing.
        Return retVal.ProductSearchChannelByConnectionTypeByteResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of the connection-type search; it returns the channel's task for
    ''' the full response wrapper without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelByConnectionTypeByteAsync(ByVal request As EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByConnectionTypeByteAsync
        Return MyBase.Channel.ProductSearchChannelByConnectionTypeByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload. Unlike its synchronous twin, it returns the whole
    ''' ProductSearchChannelByConnectionTypeByteResponse, so the caller must read
    ''' ProductSearchChannelByConnectionTypeByteResult after awaiting.
    ''' </summary>
    Public Function ProductSearchChannelByConnectionTypeByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteResponse)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteRequest = New EmailReaderService.ws.ProductSearchChannelByConnectionTypeByteRequest()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.SearchType = SearchType
        inValue.ChannelID = ChannelID
        inValue.StockSiteID = StockSiteID
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' This must stay in step with the synchronous overload above: a field set there but not
        ' here would make the sync and async searches send different criteria.
        inValue.ConnectionTypeID = ConnectionTypeID
        ' The interface cast sends the call to the async request-object member, which returns the
        ' channel's task directly.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelByConnectionTypeByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Direct pass-through: the fulfillment site ID and dealer code go positionally to the channel,
    ''' and the DataSet returned by the service comes back unaltered.
    ''' </summary>
    Public Function ListProductsInFulfillemtSite(ByVal FulfillmentSiteID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProductsInFulfillemtSite
        Return MyBase.Channel.ListProductsInFulfillemtSite(FulfillmentSiteID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ListProductsInFulfillemtSite. The returned task completes with the service's
    ''' DataSet, or with the exception raised by the channel.
    ''' </summary>
    Public Function ListProductsInFulfillemtSiteAsync(ByVal FulfillmentSiteID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProductsInFulfillemtSiteAsync
        Return MyBase.Channel.ListProductsInFulfillemtSiteAsync(FulfillmentSiteID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Passes nine criteria straight to the channel. SiteID is a String here, unlike the Integer
    ''' site IDs of the other product searches, so callers must convert before calling.
    ''' </summary>
    Public Function ProductSupplierSearchAlt(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String, ByVal SupplierProductCode As String, ByVal SiteID As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierSearchAlt
        Return MyBase.Channel.ProductSupplierSearchAlt(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, SupplierProductCode, SiteID)
    End Function
    
    ''' <summary>
    ''' Async form of ProductSupplierSearchAlt with the same argument order; the nine values reach
    ''' the channel unaltered.
    ''' </summary>
    Public Function ProductSupplierSearchAltAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String, ByVal SupplierProductCode As String, ByVal SiteID As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierSearchAltAsync
        Return MyBase.Channel.ProductSupplierSearchAltAsync(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, SupplierProductCode, SiteID)
    End Function
    
    ''' <summary>
    ''' Forwards twelve connection-product criteria in the order the channel signature defines.
    ''' Duration is a String, while iShowTariff is an Integer and iisActive is a Boolean.
    ''' </summary>
    Public Function ConnectionProductSearch(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionProductSearch
        Return MyBase.Channel.ConnectionProductSearch(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId)
    End Function
    
    ''' <summary>
    ''' Async form of ConnectionProductSearch; returns the channel's task unawaited, so errors
    ''' surface when the caller awaits it.
    ''' </summary>
    Public Function ConnectionProductSearchAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionProductSearchAsync
        Return MyBase.Channel.ConnectionProductSearchAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId)
    End Function
    
    ''' <summary>
    ''' Same twelve criteria as ConnectionProductSearch plus a trailing ConnectionTypeID. That extra
    ''' argument is the only difference on the client side.
    ''' </summary>
    Public Function ConnectionProductSearchByConnectionType(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionProductSearchByConnectionType
        Return MyBase.Channel.ConnectionProductSearchByConnectionType(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID)
    End Function
    
    ''' <summary>
    ''' Async form of ConnectionProductSearchByConnectionType, with ConnectionTypeID again in last
    ''' position.
    ''' </summary>
    Public Function ConnectionProductSearchByConnectionTypeAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionProductSearchByConnectionTypeAsync
        Return MyBase.Channel.ConnectionProductSearchByConnectionTypeAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID)
    End Function
    
    ''' <summary>
    ''' Sale lookup that takes both a product code and a barcode. Both strings are forwarded as
    ''' given, including Nothing or empty values.
    ''' </summary>
    Public Function ProductSearchSale(ByVal sProductCode As String, ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchSale
        Return MyBase.Channel.ProductSearchSale(sProductCode, sBarcode, iCountryID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ProductSearchSale; the five arguments keep the same order.
    ''' </summary>
    Public Function ProductSearchSaleAsync(ByVal sProductCode As String, ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchSaleAsync
        Return MyBase.Channel.ProductSearchSaleAsync(sProductCode, sBarcode, iCountryID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Barcode-only lookup with country, site and dealer code. It differs from ProductSearchSale
    ''' only in having no product code argument.
    ''' </summary>
    Public Function ProductSearchByBarcode(ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchByBarcode
        Return MyBase.Channel.ProductSearchByBarcode(sBarcode, iCountryID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ProductSearchByBarcode; it returns the channel's DataSet task unawaited.
    ''' </summary>
    Public Function ProductSearchByBarcodeAsync(ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchByBarcodeAsync
        Return MyBase.Channel.ProductSearchByBarcodeAsync(sBarcode, iCountryID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists add-ons for one product at one site. The product ID, site ID and dealer code are
    ''' forwarded positionally.
    ''' </summary>
    Public Function ProductListAddOn(ByVal iProductID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductListAddOn
        Return MyBase.Channel.ProductListAddOn(iProductID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ProductListAddOn.
    ''' </summary>
    Public Function ProductListAddOnAsync(ByVal iProductID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductListAddOnAsync
        Return MyBase.Channel.ProductListAddOnAsync(iProductID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single-product listing keyed by product ID and dealer code; the result DataSet comes back as
    ''' the service produced it.
    ''' </summary>
    Public Function ProductList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductList
        Return MyBase.Channel.ProductList(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ProductList.
    ''' </summary>
    Public Function ProductListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductListAsync
        Return MyBase.Channel.ProductListAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same two arguments as ProductList but calls a different operation. Swapping one
    ''' call for the other compiles cleanly, so check the operation name when editing callers.
    ''' </summary>
    Public Function ProductSiteContainerList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSiteContainerList
        Return MyBase.Channel.ProductSiteContainerList(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of ProductSiteContainerList.
    ''' </summary>
    Public Function ProductSiteContainerListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSiteContainerListAsync
        Return MyBase.Channel.ProductSiteContainerListAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes both a numeric DealerID and a string DealerCode and forwards both. No check on this
    ''' side that they agree with each other.
    ''' </summary>
    Public Function GetProduct(ByVal ProductID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetProduct
        Return MyBase.Channel.GetProduct(ProductID, DealerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GetProduct; the three arguments go to the channel in the same order.
    ''' </summary>
    Public Function GetProductAsync(ByVal ProductID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetProductAsync
        Return MyBase.Channel.GetProductAsync(ProductID, DealerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of EmployeeList. The cCalritroAuthentication object travels inside
    ''' the request object, not as a separate argument to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeList(ByVal request As EmailReaderService.ws.EmployeeListRequest) As EmailReaderService.ws.EmployeeListResponse Implements EmailReaderService.ws.wsMainSoap.EmployeeList
        ' Nothing here alters or validates request, so a request that is Nothing or half-filled
        ' reaches the channel exactly as passed.
        Return MyBase.Channel.EmployeeList(request)
    End Function
    
    ''' <summary>
    ''' Builds an EmployeeListRequest from the authentication object and dealer code and returns
    ''' only EmployeeListResult. Nothing here checks cCalritroAuthentication before sending.
    ''' </summary>
    Public Function EmployeeList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.EmployeeListRequest = New EmailReaderService.ws.EmployeeListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface member above rather than straight to MyBase.Channel, so any
        ' change to that member also applies to this overload.
        Dim retVal As EmailReaderService.ws.EmployeeListResponse = CType(Me, EmailReaderService.ws.wsMainSoap).EmployeeList(inValue)
        ' Only the DataSet inside the response is returned. Any exception from the channel has
        ' already propagated before this line runs.
        Return retVal.EmployeeListResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of EmployeeList; the cCalritroAuthentication value rides inside
    ''' request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeListAsync(ByVal request As EmailReaderService.ws.EmployeeListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeListResponse) Implements EmailReaderService.ws.wsMainSoap.EmployeeListAsync
        Return MyBase.Channel.EmployeeListAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same EmployeeListRequest as the synchronous overload, but returns the task for
    ''' the whole EmployeeListResponse. After awaiting, the caller reads EmployeeListResult.
    ''' </summary>
    Public Function EmployeeListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeListResponse)
        Dim inValue As EmailReaderService.ws.EmployeeListRequest = New EmailReaderService.ws.EmployeeListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.strDealerCode = strDealerCode
        ' The interface cast lands on EmployeeListAsync(request), which returns the channel's task
        ' unawaited.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).EmployeeListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Takes a UserName and dealer code only, with no cCalritroAuthentication, unlike
    ''' EmployeeList and GetEmployee.
    ''' </summary>
    Public Function EmployeeListLogin(ByVal UserName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeListLogin
        ' Both strings are forwarded positionally with no trimming or empty check.
        Return MyBase.Channel.EmployeeListLogin(UserName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeListLogin, also without an authentication object.
    ''' </summary>
    Public Function EmployeeListLoginAsync(ByVal UserName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeListLoginAsync
        Return MyBase.Channel.EmployeeListLoginAsync(UserName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards eight audit filters. IsSuccessful is an Integer while WithNonSystem and OrderBy are
    ''' Booleans, so the Integer carries whatever coding the service defines for success.
    ''' </summary>
    Public Function LoginAuditList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal WithNonSystem As Boolean, ByVal IsSuccessful As Integer, ByVal OrderBy As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LoginAuditList
        Return MyBase.Channel.LoginAuditList(EmployeeID, SiteID, FromDate, ToDate, WithNonSystem, IsSuccessful, OrderBy, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of LoginAuditList. FromDate and ToDate are value-type Dates, so an omitted date
    ''' arrives at the service as Date.MinValue.
    ''' </summary>
    Public Function LoginAuditListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal WithNonSystem As Boolean, ByVal IsSuccessful As Integer, ByVal OrderBy As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LoginAuditListAsync
        Return MyBase.Channel.LoginAuditListAsync(EmployeeID, SiteID, FromDate, ToDate, WithNonSystem, IsSuccessful, OrderBy, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends an employee DataSet together with the lock flag and returns the DataSet the service
    ''' replies with. The caller's dsEmployee is not replaced here, so it must use the returned set
    ''' to see what the service sent back.
    ''' </summary>
    Public Function EmployeeSaveLogin(ByVal EmployeeID As Integer, ByVal bAccountLocked As Boolean, ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeSaveLogin
        Return MyBase.Channel.EmployeeSaveLogin(EmployeeID, bAccountLocked, dsEmployee, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeSaveLogin; dsEmployee goes out with the request when the call is made.
    ''' </summary>
    Public Function EmployeeSaveLoginAsync(ByVal EmployeeID As Integer, ByVal bAccountLocked As Boolean, ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeSaveLoginAsync
        Return MyBase.Channel.EmployeeSaveLoginAsync(EmployeeID, bAccountLocked, dsEmployee, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the site-scoped employee list; it takes an EmployeeListBySite request
    ''' and returns an EmployeeListBySite1 response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeList1(ByVal request As EmailReaderService.ws.EmployeeListBySite) As EmailReaderService.ws.EmployeeListBySite1 Implements EmailReaderService.ws.wsMainSoap.EmployeeList1
        Return MyBase.Channel.EmployeeList1(request)
    End Function
    
    ''' <summary>
    ''' Adds SiteID to the fields that EmployeeList sends, and otherwise follows the same build,
    ''' call and unwrap steps.
    ''' </summary>
    Public Function EmployeeList1(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.EmployeeListBySite = New EmailReaderService.ws.EmployeeListBySite()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.SiteID = SiteID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.EmployeeListBySite1 = CType(Me, EmailReaderService.ws.wsMainSoap).EmployeeList1(inValue)
        ' The result property is EmployeeListBySiteResult, named after the request type and not
        ' after EmployeeList1.
        Return retVal.EmployeeListBySiteResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of EmployeeList1; returns the channel's task for
    ''' EmployeeListBySite1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EmployeeList1Async(ByVal request As EmailReaderService.ws.EmployeeListBySite) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeListBySite1) Implements EmailReaderService.ws.wsMainSoap.EmployeeList1Async
        Return MyBase.Channel.EmployeeList1Async(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload. The returned task yields the whole EmployeeListBySite1 wrapper, not the
    ''' DataSet.
    ''' </summary>
    Public Function EmployeeList1Async(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.EmployeeListBySite1)
        Dim inValue As EmailReaderService.ws.EmployeeListBySite = New EmailReaderService.ws.EmployeeListBySite()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.SiteID = SiteID
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to EmployeeList1Async(request).
        Return CType(Me, EmailReaderService.ws.wsMainSoap).EmployeeList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Dealer manager lookup that needs only the dealer code, which goes straight to the channel.
    ''' </summary>
    Public Function DealerMangerList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerMangerList
        Return MyBase.Channel.DealerMangerList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of DealerMangerList.
    ''' </summary>
    Public Function DealerMangerListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerMangerListAsync
        Return MyBase.Channel.DealerMangerListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the dealer-search variant; request carries bForDealerSearch and
    ''' strDealerCode.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerMangerList1(ByVal request As EmailReaderService.ws.DealerMangerListForDealerSearch) As EmailReaderService.ws.DealerMangerListForDealerSearch1 Implements EmailReaderService.ws.wsMainSoap.DealerMangerList1
        Return MyBase.Channel.DealerMangerList1(request)
    End Function
    
    ''' <summary>
    ''' Same lookup as DealerMangerList with an added bForDealerSearch flag, wrapped in a
    ''' DealerMangerListForDealerSearch request.
    ''' </summary>
    Public Function DealerMangerList1(ByVal bForDealerSearch As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.DealerMangerListForDealerSearch = New EmailReaderService.ws.DealerMangerListForDealerSearch()
        inValue.bForDealerSearch = bForDealerSearch
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.DealerMangerListForDealerSearch1 = CType(Me, EmailReaderService.ws.wsMainSoap).DealerMangerList1(inValue)
        ' Returns DealerMangerListForDealerSearchResult from the DealerMangerListForDealerSearch1
        ' wrapper.
        Return retVal.DealerMangerListForDealerSearchResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of DealerMangerList1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerMangerList1Async(ByVal request As EmailReaderService.ws.DealerMangerListForDealerSearch) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerMangerListForDealerSearch1) Implements EmailReaderService.ws.wsMainSoap.DealerMangerList1Async
        Return MyBase.Channel.DealerMangerList1Async(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload; the caller gets the whole response wrapper and reads
    ''' DealerMangerListForDealerSearchResult after awaiting.
    ''' </summary>
    Public Function DealerMangerList1Async(ByVal bForDealerSearch As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerMangerListForDealerSearch1)
        Dim inValue As EmailReaderService.ws.DealerMangerListForDealerSearch = New EmailReaderService.ws.DealerMangerListForDealerSearch()
        inValue.bForDealerSearch = bForDealerSearch
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).DealerMangerList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, like DealerMangerList, but calls a separate operation.
    ''' </summary>
    Public Function DealerManagersForProspectiveRenewal(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DealerManagersForProspectiveRenewal
        Return MyBase.Channel.DealerManagersForProspectiveRenewal(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of DealerManagersForProspectiveRenewal.
    ''' </summary>
    Public Function DealerManagersForProspectiveRenewalAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DealerManagersForProspectiveRenewalAsync
        Return MyBase.Channel.DealerManagersForProspectiveRenewalAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists employee groups for one group ID and dealer code; both values are forwarded unaltered.
    ''' </summary>
    Public Function EmployeeGroupList(ByVal EmployeeGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeGroupList
        Return MyBase.Channel.EmployeeGroupList(EmployeeGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeGroupList.
    ''' </summary>
    Public Function EmployeeGroupListAsync(ByVal EmployeeGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeGroupListAsync
        Return MyBase.Channel.EmployeeGroupListAsync(EmployeeGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a group ID the same way EmployeeGroupList does, but calls a different operation, and
    ''' the result comes back as a DataSet.
    ''' </summary>
    Public Function EmployeeIDsForGroupList(ByVal GroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeIDsForGroupList
        Return MyBase.Channel.EmployeeIDsForGroupList(GroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeIDsForGroupList.
    ''' </summary>
    Public Function EmployeeIDsForGroupListAsync(ByVal GroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeIDsForGroupListAsync
        Return MyBase.Channel.EmployeeIDsForGroupListAsync(GroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of GetEmployeeList, with the authentication object carried inside
    ''' request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployeeList(ByVal request As EmailReaderService.ws.GetEmployeeListRequest) As EmailReaderService.ws.GetEmployeeListResponse Implements EmailReaderService.ws.wsMainSoap.GetEmployeeList
        Return MyBase.Channel.GetEmployeeList(request)
    End Function
    
    ''' <summary>
    ''' Packs the authentication object, employee ID, active flag and dealer code into a
    ''' GetEmployeeListRequest and returns only GetEmployeeListResult. bActive is a Boolean here,
    ''' unlike the Integer bActive used by the product searches.
    ''' </summary>
    Public Function GetEmployeeList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GetEmployeeListRequest = New EmailReaderService.ws.GetEmployeeListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.bActive = bActive
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.GetEmployeeListResponse = CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployeeList(inValue)
        ' Reads the DataSet out of the response after the interface call returns.
        Return retVal.GetEmployeeListResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of GetEmployeeList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployeeListAsync(ByVal request As EmailReaderService.ws.GetEmployeeListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeListResponse) Implements EmailReaderService.ws.wsMainSoap.GetEmployeeListAsync
        Return MyBase.Channel.GetEmployeeListAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload that returns the task for the full GetEmployeeListResponse.
    ''' </summary>
    Public Function GetEmployeeListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeListResponse)
        Dim inValue As EmailReaderService.ws.GetEmployeeListRequest = New EmailReaderService.ws.GetEmployeeListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.bActive = bActive
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployeeListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of GetEmployee; it forwards request to the channel unaltered.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployee(ByVal request As EmailReaderService.ws.GetEmployeeRequest) As EmailReaderService.ws.GetEmployeeResponse Implements EmailReaderService.ws.wsMainSoap.GetEmployee
        Return MyBase.Channel.GetEmployee(request)
    End Function
    
    ''' <summary>
    ''' Sends the authentication object, a single EmployeeID and the dealer code, and returns
    ''' GetEmployeeResult.
    ''' </summary>
    Public Function GetEmployee(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GetEmployeeRequest = New EmailReaderService.ws.GetEmployeeRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.GetEmployeeResponse = CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployee(inValue)
        Return retVal.GetEmployeeResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of GetEmployee.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployeeAsync(ByVal request As EmailReaderService.ws.GetEmployeeRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeResponse) Implements EmailReaderService.ws.wsMainSoap.GetEmployeeAsync
        Return MyBase.Channel.GetEmployeeAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload. After awaiting, the caller reads GetEmployeeResult from the returned
    ''' response.
    ''' </summary>
    Public Function GetEmployeeAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeResponse)
        Dim inValue As EmailReaderService.ws.GetEmployeeRequest = New EmailReaderService.ws.GetEmployeeRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployeeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of GetEmployeeForGPInfo; request carries the authentication object,
    ''' employee ID and date range.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployeeForGPInfo(ByVal request As EmailReaderService.ws.GetEmployeeForGPInfoRequest) As EmailReaderService.ws.GetEmployeeForGPInfoResponse Implements EmailReaderService.ws.wsMainSoap.GetEmployeeForGPInfo
        Return MyBase.Channel.GetEmployeeForGPInfo(request)
    End Function
    
    ''' <summary>
    ''' Adds FromDate and ToDate to the GetEmployee fields. Being value-type Dates, they always
    ''' carry a value, and nothing here checks that FromDate comes before ToDate.
    ''' </summary>
    Public Function GetEmployeeForGPInfo(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GetEmployeeForGPInfoRequest = New EmailReaderService.ws.GetEmployeeForGPInfoRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.GetEmployeeForGPInfoResponse = CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployeeForGPInfo(inValue)
        Return retVal.GetEmployeeForGPInfoResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of GetEmployeeForGPInfo.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployeeForGPInfoAsync(ByVal request As EmailReaderService.ws.GetEmployeeForGPInfoRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeForGPInfoResponse) Implements EmailReaderService.ws.wsMainSoap.GetEmployeeForGPInfoAsync
        Return MyBase.Channel.GetEmployeeForGPInfoAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload. Field assignments match the synchronous version one for one, and the
    ''' whole response wrapper is returned.
    ''' </summary>
    Public Function GetEmployeeForGPInfoAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeForGPInfoResponse)
        Dim inValue As EmailReaderService.ws.GetEmployeeForGPInfoRequest = New EmailReaderService.ws.GetEmployeeForGPInfoRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployeeForGPInfoAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of GetEmployeeforSetup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployeeforSetup(ByVal request As EmailReaderService.ws.GetEmployeeforSetupRequest) As EmailReaderService.ws.GetEmployeeforSetupResponse Implements EmailReaderService.ws.wsMainSoap.GetEmployeeforSetup
        Return MyBase.Channel.GetEmployeeforSetup(request)
    End Function
    
    ''' <summary>
    ''' Sends the same three fields as GetEmployee but calls the setup operation, then returns
    ''' GetEmployeeforSetupResult.
    ''' </summary>
    Public Function GetEmployeeforSetup(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GetEmployeeforSetupRequest = New EmailReaderService.ws.GetEmployeeforSetupRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.GetEmployeeforSetupResponse = CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployeeforSetup(inValue)
        Return retVal.GetEmployeeforSetupResult
    End Function
    
    ''' <summary>
    ''' Async request-object form of GetEmployeeforSetup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetEmployeeforSetupAsync(ByVal request As EmailReaderService.ws.GetEmployeeforSetupRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeforSetupResponse) Implements EmailReaderService.ws.wsMainSoap.GetEmployeeforSetupAsync
        Return MyBase.Channel.GetEmployeeforSetupAsync(request)
    End Function
    
    ''' <summary>
    ''' Flat async overload; the caller reads GetEmployeeforSetupResult from the awaited response.
    ''' </summary>
    Public Function GetEmployeeforSetupAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetEmployeeforSetupResponse)
        Dim inValue As EmailReaderService.ws.GetEmployeeforSetupRequest = New EmailReaderService.ws.GetEmployeeforSetupRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).GetEmployeeforSetupAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends an employee DataSet with no authentication object and returns the service's DataSet
    ''' reply, which the caller must use to see the service's result.
    ''' </summary>
    Public Function EmployeeSave(ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeSave
        Return MyBase.Channel.EmployeeSave(dsEmployee, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeSave; the DataSet is serialized when the call is made.
    ''' </summary>
    Public Function EmployeeSaveAsync(ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeSaveAsync
        Return MyBase.Channel.EmployeeSaveAsync(dsEmployee, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists application functions for one employee in one application. The two IDs and the dealer
    ''' code are forwarded in that order.
    ''' </summary>
    Public Function EmployeeApplicationFunctionList(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeApplicationFunctionList
        Return MyBase.Channel.EmployeeApplicationFunctionList(EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of EmployeeApplicationFunctionList.
    ''' </summary>
    Public Function EmployeeApplicationFunctionListAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeApplicationFunctionListAsync
        Return MyBase.Channel.EmployeeApplicationFunctionListAsync(EmployeeID, ApplicationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards a search value together with two Integer selectors for field and option; any
    ''' meaning of those numbers is set by the service, not here. bActive is a Boolean, and the
    ''' result DataSet comes back unaltered.
    ''' </summary>
    Public Function EmployeeSearch(ByVal sSearchValue As String, ByVal iSearchField As Integer, ByVal iSearchOpt As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeSearch
        Return MyBase.Channel.EmployeeSearch(sSearchValue, iSearchField, iSearchOpt, bActive, strDealerCode)
    End Function
    
End Class
