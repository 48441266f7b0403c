' Client-side proxy methods for several product-search operations of a SOAP service, built on
' WCF's ClientBase so that every call on one client instance goes through that instance's single
' inner channel. Most operations come in two shapes. One takes a whole request message object and
' hands it straight to MyBase.Channel. The other takes the individual search values, copies them
' into a new request object, invokes the first shape through the wsMainSoap interface and, when
' synchronous, returns just the single result property of the response wrapper. The asynchronous
' overloads return the channel's task of the wrapper unchanged, which leaves awaiting and
' unwrapping to the caller, while ProductSearchChannelByConnectionType skips the request object
' and passes its values positionally to the channel.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Synchronous search that returns a DataSet. Every argument is copied unchanged into one
    ''' ProductSearchChannelWithFulfillmentSiteID message, and nothing is defaulted, validated or
    ''' range-checked here. So a Nothing string, a zero ID or a DateFrom later than DateTo reaches
    ''' the service exactly as passed. The arguments are positional and many share the Integer type,
    ''' so swapping two IDs such as ChannelID and StockSiteID still compiles and only changes which
    ''' filter the service receives.
    ''' </summary>
    Public Function ProductSearchChannel2(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
        ' A fresh request object is built on every call, so no search values carry over from an
        ' earlier call on the same client.
        Dim inValue As EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        ' bActive is an Integer, not a Boolean, and the number given is sent as is. Under Option
        ' Strict On a Boolean argument will not convert to it implicitly, and an explicit
        ' CInt(True) would give -1 rather than 1.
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
        ' DateFrom and DateTo are non-nullable Date values, so a caller cannot leave them empty to
        ' mean no limit. Assigning Nothing to a Date yields Date.MinValue, and that value is what
        ' gets sent.
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Calling through the wsMainSoap interface routes the message to whichever member
        ' implements wsMainSoap.ProductSearchChannel2, which takes the request object and returns
        ' the response wrapper, instead of resolving back to this flattened overload. The cast
        ' always succeeds because the class itself implements the interface. Any exception raised
        ' by the channel propagates out of this method unchanged, because nothing here catches it.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID1 = CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannel2(inValue)
        ' The wrapper carries the DataSet in ProductSearchChannelWithFulfillmentSiteIDResult. Only
        ' that property is returned, and the wrapper is dropped.
        Return retVal.ProductSearchChannelWithFulfillmentSiteIDResult
    End Function
    
    ''' <summary>
    ''' The request-object form is marked EditorBrowsable Advanced, so editors that honour the
    ''' attribute hide it by default and callers mostly see the flattened overload below. It still
    ''' implements the interface member, and it is what that flattened overload ends up calling. It
    ''' forwards the caller's request object to the inner channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannel2Async(ByVal request As EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID1) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannel2Async
        ' The task comes straight from the channel and is not awaited here, so completion, errors
        ' and the response are observed only when the caller awaits or inspects it.
        Return MyBase.Channel.ProductSearchChannel2Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous ProductSearchChannel2 but returns a Task of the
    ''' full response wrapper rather than a DataSet. The caller reads
    ''' ProductSearchChannelWithFulfillmentSiteIDResult from the awaited value. All arguments are
    ''' copied into the request before the task is obtained, so the message content is fixed at the
    ''' moment of the call.
    ''' </summary>
    Public Function ProductSearchChannel2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID1)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID()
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
        ' The interface dispatch lands on ProductSearchChannel2Async(request) above, which passes
        ' the message object on to the channel.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannel2Async(inValue)
    End Function
    
    ''' <summary>
    ''' This operation has no request message object: the 37 filter values of ProductSearchChannel2,
    ''' plus ConnectionTypeID at the end, go positionally straight to the channel method, which
    ''' returns the DataSet itself. Because the forwarding is by position, the order in the call
    ''' must match the wsMainSoap signature exactly. Reordering or inserting a parameter in only one
    ''' of the two lists would shift values between same-typed parameters without any compile error.
    ''' </summary>
    Public Function ProductSearchChannelByConnectionType(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByConnectionType
        Return MyBase.Channel.ProductSearchChannelByConnectionType(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of ProductSearchChannelByConnectionType, with the same 38 positional
    ''' values in the same order. Its task yields the DataSet directly, so unlike the other Async
    ''' methods in this class there is no response wrapper to unwrap.
    ''' </summary>
    Public Function ProductSearchChannelByConnectionTypeAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByConnectionTypeAsync
        ' The channel's task is returned without awaiting it, so the outcome of the service call
        ' is observed through the task rather than in this method.
        Return MyBase.Channel.ProductSearchChannelByConnectionTypeAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID)
    End Function
    
    ''' <summary>
    ''' Request-object form of ProductSearchWithFCColumn1, hidden from editors by default. It
    ''' forwards the message unchanged and returns the whole
    ''' ProductSearchWithFCColumnWithFulfillmentSiteID1 wrapper, which the flattened overload below
    ''' then unwraps.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchWithFCColumn1(ByVal request As EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID) As EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID1 Implements EmailReaderService.ws.wsMainSoap.ProductSearchWithFCColumn1
        Return MyBase.Channel.ProductSearchWithFCColumn1(request)
    End Function
    
    ''' <summary>
    ''' This search returns a Byte array rather than a DataSet, and its list adds SaleDate and
    ''' ExchangeRate, giving the order SaleDate, ExchangeRate, FulfillmentSiteID.
    ''' ProductSearchChannelForNetDelaers1 instead takes SaleDate, FulfillmentSiteID, ExchangeRate.
    ''' With Option Strict On, a Decimal such as 1.25D in the Integer FulfillmentSiteID slot fails
    ''' to compile. An Integer site ID such as 7 in the Decimal ExchangeRate slot, however, widens
    ''' silently to 7D.
    ''' </summary>
    Public Function ProductSearchWithFCColumn1(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID()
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
        ' SaleDate, like DateFrom and DateTo, is a non-nullable Date, so no absent sale date can
        ' be expressed. An unset value arrives at the service as Date.MinValue.
        inValue.SaleDate = SaleDate
        ' ExchangeRate is copied as a Decimal with no scaling or rounding, so any rate the caller
        ' supplies, zero included, is sent unchanged.
        inValue.ExchangeRate = ExchangeRate
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Dispatches through the interface to the request-object ProductSearchWithFCColumn1 above,
        ' which in turn calls the channel.
        Dim retVal As EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID1 = CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchWithFCColumn1(inValue)
        ' Only the Byte array inside the wrapper is returned. Its layout is decided by the
        ' service, and this method neither inspects nor decodes it.
        Return retVal.ProductSearchWithFCColumnWithFulfillmentSiteIDResult
    End Function
    
    ''' <summary>
    ''' Hidden-by-default request-object form of the asynchronous FC-column search. The flattened
    ''' ProductSearchWithFCColumn1Async overload below funnels into this method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchWithFCColumn1Async(ByVal request As EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID1) Implements EmailReaderService.ws.wsMainSoap.ProductSearchWithFCColumn1Async
        ' Returns the channel's task of the wrapper. Once the task completes, the Byte array is in
        ' ProductSearchWithFCColumnWithFulfillmentSiteIDResult.
        Return MyBase.Channel.ProductSearchWithFCColumn1Async(request)
    End Function
    
    ''' <summary>
    ''' Takes the same 39 values in the same order as the synchronous ProductSearchWithFCColumn1, so
    ''' a call site can switch between the two by changing only the method name. The difference is
    ''' that here the result stays inside the wrapper that the task yields.
    ''' </summary>
    Public Function ProductSearchWithFCColumn1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID1)
        Dim inValue As EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchWithFCColumnWithFulfillmentSiteID()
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
        inValue.SaleDate = SaleDate
        inValue.ExchangeRate = ExchangeRate
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' The interface dispatch lands on the request-object ProductSearchWithFCColumn1Async
        ' above.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchWithFCColumn1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of ProductSearchChannelForNetDelaers1, hidden from editors by default.
    ''' It forwards the message unchanged and returns the whole
    ''' ProductSearchChannelForNetDelaersWithFulfillmentSiteID1 wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelForNetDelaers1(ByVal request As EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID) As EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID1 Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelForNetDelaers1
        Return MyBase.Channel.ProductSearchChannelForNetDelaers1(request)
    End Function
    
    ''' <summary>
    ''' Byte array search that takes the same values as ProductSearchWithFCColumn1, except that
    ''' FulfillmentSiteID comes before ExchangeRate. The assignments below go to named fields, so
    ''' the message is built correctly whatever the parameter order. Only callers passing arguments
    ''' by position are affected by the difference.
    ''' </summary>
    Public Function ProductSearchChannelForNetDelaers1(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal FulfillmentSiteID As Integer, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID()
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
        inValue.SaleDate = SaleDate
        ' FulfillmentSiteID is assigned before ExchangeRate to mirror this overload's parameter
        ' order. The order of these assignments has no effect on the message, since each value
        ' lands in its own field.
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.ExchangeRate = ExchangeRate
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Dispatches through wsMainSoap to the request-object ProductSearchChannelForNetDelaers1
        ' above.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID1 = CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelForNetDelaers1(inValue)
        ' Returns only the Byte array held in the wrapper's result property.
        Return retVal.ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult
    End Function
    
    ''' <summary>
    ''' Hidden-by-default request-object form of the asynchronous dealer search, which the flattened
    ''' overload below calls through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelForNetDelaers1Async(ByVal request As EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID1) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelForNetDelaers1Async
        ' The channel's task of the wrapper is returned as is, without awaiting.
        Return MyBase.Channel.ProductSearchChannelForNetDelaers1Async(request)
    End Function
    
    ''' <summary>
    ''' Uses the same parameter order as the synchronous ProductSearchChannelForNetDelaers1,
    ''' FulfillmentSiteID before ExchangeRate included. The awaited result is the wrapper, and the
    ''' bytes are in ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult.
    ''' </summary>
    Public Function ProductSearchChannelForNetDelaers1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal FulfillmentSiteID As Integer, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID1)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchChannelForNetDelaersWithFulfillmentSiteID()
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
        inValue.SaleDate = SaleDate
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.ExchangeRate = ExchangeRate
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' The interface dispatch lands on the request-object
        ' ProductSearchChannelForNetDelaers1Async above.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelForNetDelaers1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form that uses ProductSearchChannelByteRequest and
    ''' ProductSearchChannelByteResponse. Unlike the neighbouring searches, its request has no
    ''' FulfillmentSiteID field. It forwards the message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelByte1(ByVal request As EmailReaderService.ws.ProductSearchChannelByteRequest) As EmailReaderService.ws.ProductSearchChannelByteResponse Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByte1
        Return MyBase.Channel.ProductSearchChannelByte1(request)
    End Function
    
    ''' <summary>
    ''' Byte array search without FulfillmentSiteID, SaleDate or ExchangeRate: its 36 values are the
    ''' ProductSearchChannel2 list minus FulfillmentSiteID. ProductSearchChannelByte2 below adds
    ''' FulfillmentSiteID between BusinessTypeID and IsPurchasedByCustomer. Moving a call from this
    ''' method to that one therefore needs an extra Integer at that position, and leaving it out is
    ''' caught at compile time because the argument count no longer matches.
    ''' </summary>
    Public Function ProductSearchChannelByte1(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByteRequest = New EmailReaderService.ws.ProductSearchChannelByteRequest()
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
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Dispatches through wsMainSoap to the request-object ProductSearchChannelByte1 above,
        ' which hands the message to the channel.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelByteResponse = CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelByte1(inValue)
        ' The bytes come from ProductSearchChannelByteResult. This response type names its result
        ' property without the fulfilment-site suffix that the other wrappers use.
        Return retVal.ProductSearchChannelByteResult
    End Function
    
    ''' <summary>
    ''' Hidden-by-default request-object form of the asynchronous Byte search. The flattened
    ''' overload below reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelByte1Async(ByVal request As EmailReaderService.ws.ProductSearchChannelByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByteResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByte1Async
        ' Returns the channel's task unawaited, so the ProductSearchChannelByteResponse is
        ' available only once the caller awaits it.
        Return MyBase.Channel.ProductSearchChannelByte1Async(request)
    End Function
    
    ''' <summary>
    ''' Takes the same 36 values as the synchronous ProductSearchChannelByte1. The task yields the
    ''' ProductSearchChannelByteResponse wrapper, and the caller reads
    ''' ProductSearchChannelByteResult from it.
    ''' </summary>
    Public Function ProductSearchChannelByte1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelByteResponse)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByteRequest = New EmailReaderService.ws.ProductSearchChannelByteRequest()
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
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' The interface dispatch lands on the request-object ProductSearchChannelByte1Async above.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelByte1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the fulfilment-site Byte search, hidden from editors by default. It
    ''' forwards the message and returns the ProductSearchChannelByteWithFulfillmentSiteID1 wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelByte2(ByVal request As EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID) As EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID1 Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelByte2
        Return MyBase.Channel.ProductSearchChannelByte2(request)
    End Function
    
    ''' <summary>
    ''' Byte array counterpart of ProductSearchChannel2: the same 37 values in the same order, but
    ''' the service returns bytes instead of a DataSet. Switching a caller between the two changes
    ''' only the method name and the type of result it handles.
    ''' </summary>
    Public Function ProductSearchChannelByte2(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID = New EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID()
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
        ' FulfillmentSiteID is the one field this request has that ProductSearchChannelByteRequest
        ' lacks. Zero or any other value is sent exactly as given.
        inValue.FulfillmentSiteID = FulfillmentSiteID
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Dispatches through wsMainSoap to the request-object ProductSearchChannelByte2 above, so
        ' the channel call happens there.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelByteWithFulfillmentSiteID1 = CType(Me, EmailReaderService.ws.wsMainSoap).ProductSearchChannelByte2(inValue)
        ' Returns only the Byte array from ProductSearchChannelByteWithFulfillmentSiteIDResult and
        ' discards the wrapper, matching the unwrapping done by the other synchronous flattened
        ' overloads.
        Return retVal.ProductSearchChannelByteWithFulfillmentSiteIDResult
    End Function
    
End Class
