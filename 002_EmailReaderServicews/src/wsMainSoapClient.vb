' Client proxy that calls the remote operations of the wsMainSoap contract over the channel that
' ClientBase(Of wsMainSoap) opens to a configured or supplied endpoint. Most operations hand their
' arguments straight to MyBase.Channel and return the DataSet, Boolean, Decimal or Task the
' channel gives back. Wrapped operations come in pairs. A request-object member implements the
' interface and forwards to the channel. A flat-argument overload copies each argument into a new
' request object, calls that member through the interface, and unwraps the result field. Each
' operation also has a Task-returning twin, and for wrapped operations that twin returns the whole
' response object rather than the unwrapped value.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Takes the endpoint for the wsMainSoap contract from the application's configuration.
    ''' ClientBase raises an error when configuration holds no endpoint for the contract, or several
    ''' without a name to pick one, so this form suits a configuration that lists exactly one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Chooses the endpoint element by its name, so several endpoints for the same contract can sit
    ''' side by side in configuration and be selected here.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviours but replaces its address with the string
    ''' given, which must be a valid absolute URI for the channel to be built.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, except the caller builds the EndpointAddress, so it can carry more
    ''' than a bare URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all. Binding and address both come from code, so timeouts and
    ''' message size limits are whatever the supplied Binding object holds.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards all nine arguments unchanged and returns whatever DataSet the service sends back.
    ''' The dates and IDs are value types, so a zero ID or a default Date is sent as that value,
    ''' never as an absent one.
    ''' </summary>
    Public Function RepairItemCheckOutSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RepairItemCheckOutSearchForManager
        ' MyBase.Channel creates the channel on first use. A transport error or service fault
        ' surfaces here as an exception, and a channel left in the Faulted state makes this client
        ' instance unusable for later calls.
        Return MyBase.Channel.RepairItemCheckOutSearchForManager(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task form of the same operation. The arguments are captured now, and the DataSet arrives as
    ''' the Task's result once the reply comes in.
    ''' </summary>
    Public Function RepairItemCheckOutSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RepairItemCheckOutSearchForManagerAsync
        Return MyBase.Channel.RepairItemCheckOutSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' StartSerial, EndSerial and RangeQty travel together with TrackableIDList. The client does
    ''' not check that they agree with each other, so any mismatch is left for the service to
    ''' settle.
    ''' </summary>
    Public Function TrackableItemListForDespatchWithRange(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForDespatchWithRange
        Return MyBase.Channel.TrackableItemListForDespatchWithRange(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of the range search. It takes the same eleven arguments in the same order, and the
    ''' DataSet comes through the returned Task.
    ''' </summary>
    Public Function TrackableItemListForDespatchWithRangeAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TrackableItemListForDespatchWithRangeAsync
        Return MyBase.Channel.TrackableItemListForDespatchWithRangeAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Thirty-eight arguments are passed by position in declaration order. Many of them share the
    ''' Integer type, so swapping two compiles cleanly and sends wrong values, which is why named
    ''' arguments are the dependable way to call this.
    ''' </summary>
    Public Function ProductSearchChannelWithPriceBook(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelWithPriceBook
        ' The order here must match the wsMainSoap declaration exactly, because the call binds by
        ' position and adjacent Integer parameters would not be caught if they were transposed.
        Return MyBase.Channel.ProductSearchChannelWithPriceBook(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration,  _
                ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of the price-book search, with the same thirty-eight parameters. Any change to the
    ''' parameter list has to be made here and in the synchronous form together.
    ''' </summary>
    Public Function ProductSearchChannelWithPriceBookAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelWithPriceBookAsync
        Return MyBase.Channel.ProductSearchChannelWithPriceBookAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration,  _
                ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form: all search arguments ride as fields of one request, and the response
    ''' wraps the Byte() result. EditorBrowsable Advanced hides it from IntelliSense, but with no
    ''' access modifier it is still Public under Visual Basic rules and can be called directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProductSearchChannelWithPriceBookByte(ByVal request As EmailReaderService.ws.ProductSearchChannelWithPriceBookByteRequest) As EmailReaderService.ws.ProductSearchChannelWithPriceBookByteResponse Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelWithPriceBookByte
        ' Passes the caller's request object to the channel as is. Fields left unset keep their
        ' defaults and are sent that way.
        Return MyBase.Channel.ProductSearchChannelWithPriceBookByte(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that builds the request, routes it through the interface member above and
    ''' returns only the Byte() result. It carries no Implements clause, because wsMainSoap declares
    ''' only the request-object form of this operation.
    ''' </summary>
    Public Function ProductSearchChannelWithPriceBookByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As Byte()
        ' A new request object is made on every call, so no request object is ever shared between
        ' calls.
        Dim inValue As EmailReaderService.ws.ProductSearchChannelWithPriceBookByteRequest = New EmailReaderService.ws.ProductSearchChannelWithPriceBookByteRequest()
        ' Fields are copied one for one under matching names. A field added to the request type
        ' stays at its default unless a matching assignment is added here and in the Async twin
        ' below.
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
        ' ConnectionDuration is the twentieth argument. Assignments here follow parameter order,
        ' which makes it easy to spot a missed field when comparing against the signature.
        inValue.ConnectionDuration = ConnectionDuration
        inValue.ManufacturerID = ManufacturerID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ProductID = ProductID
        inValue.PriceTypeID = PriceTypeID
        inValue.ConnectionDefinitionID = ConnectionDefinitionID
        ' Boolean and Date fields are value types, so they always hold a value. String fields such
        ' as sBarcode keep Nothing when the caller passes Nothing.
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
        inValue.DealerID = DealerID
        inValue.DealerCode = DealerCode
        ' Calling through the wsMainSoap interface reaches the request-object member that
        ' implements it, which forwards to MyBase.Channel. Any service fault is thrown from here.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelWithPriceBookByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannelWithPriceBookByte(inValue)
        ' Only the result field is handed back, and anything else the response carries is dropped.
        ' A failed call throws before this line, so no partial result is returned.
        Return retVal.ProductSearchChannelWithPriceBookByteResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member. It is hidden from IntelliSense like its synchronous
    ''' partner, and it forwards the request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProductSearchChannelWithPriceBookByteAsync(ByVal request As EmailReaderService.ws.ProductSearchChannelWithPriceBookByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelWithPriceBookByteResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelWithPriceBookByteAsync
        Return MyBase.Channel.ProductSearchChannelWithPriceBookByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the whole response, not Byte(). The caller reads
    ''' ProductSearchChannelWithPriceBookByteResult from it once the Task completes.
    ''' </summary>
    Public Function ProductSearchChannelWithPriceBookByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelWithPriceBookByteResponse)
        ' Built exactly as in the synchronous overload above. The two field lists are kept in step
        ' by hand, and a difference between them would make the sync and async searches send
        ' different criteria.
        Dim inValue As EmailReaderService.ws.ProductSearchChannelWithPriceBookByteRequest = New EmailReaderService.ws.ProductSearchChannelWithPriceBookByteRequest()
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
        inValue.DealerID = DealerID
        inValue.DealerCode = DealerCode
        ' The request is handed over as is, and no continuation unwraps the result, so the
        ' response object reaches the caller whole.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannelWithPriceBookByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the dealer return listing. The response wraps a Byte() result that
    ''' the flat overload below unwraps.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListDealerReturnItemWithTrackableRangeByte(ByVal request As EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteRequest) As EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteResponse Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnItemWithTrackableRangeByte
        Return MyBase.Channel.ListDealerReturnItemWithTrackableRangeByte(request)
    End Function
    
    ''' <summary>
    ''' Copies seven arguments into the request under their own names and returns the Byte() taken
    ''' from the response. The client does not check the range arguments against each other.
    ''' </summary>
    Public Function ListDealerReturnItemWithTrackableRangeByte(ByVal DealerID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String) As Byte()
        ' A new request is created on every call, so its fields hold only what this call's
        ' arguments supply.
        Dim inValue As EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteRequest = New EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteRequest()
        inValue.DealerID = DealerID
        inValue.StartSerial = StartSerial
        inValue.EndSerial = EndSerial
        inValue.RangeQty = RangeQty
        inValue.TrackableFormatID = TrackableFormatID
        inValue.TrackableIDList = TrackableIDList
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface member, which forwards to the channel. Any fault is thrown
        ' here before a result is read.
        Dim retVal As EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ListDealerReturnItemWithTrackableRangeByte(inValue)
        ' Unwraps just the Byte() result field from the response.
        Return retVal.ListDealerReturnItemWithTrackableRangeByteResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member. It forwards the request unchanged and returns the
    ''' Task of the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListDealerReturnItemWithTrackableRangeByteAsync(ByVal request As EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteResponse) Implements EmailReaderService.ws.wsMainSoap.ListDealerReturnItemWithTrackableRangeByteAsync
        Return MyBase.Channel.ListDealerReturnItemWithTrackableRangeByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the response wrapper, so the caller reads
    ''' ListDealerReturnItemWithTrackableRangeByteResult after completion rather than receiving
    ''' Byte() directly.
    ''' </summary>
    Public Function ListDealerReturnItemWithTrackableRangeByteAsync(ByVal DealerID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteResponse)
        ' Same seven assignments as the synchronous overload. The two lists are kept in step by
        ' hand.
        Dim inValue As EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteRequest = New EmailReaderService.ws.ListDealerReturnItemWithTrackableRangeByteRequest()
        inValue.DealerID = DealerID
        inValue.StartSerial = StartSerial
        inValue.EndSerial = EndSerial
        inValue.RangeQty = RangeQty
        inValue.TrackableFormatID = TrackableFormatID
        inValue.TrackableIDList = TrackableIDList
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ListDealerReturnItemWithTrackableRangeByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the dealer return save. Both the payload and the dealer code travel
    ''' inside the request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SaveDealerReturnByteWithTransaction(ByVal request As EmailReaderService.ws.SaveDealerReturnByteWithTransactionRequest) As EmailReaderService.ws.SaveDealerReturnByteWithTransactionResponse Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturnByteWithTransaction
        Return MyBase.Channel.SaveDealerReturnByteWithTransaction(request)
    End Function
    
    ''' <summary>
    ''' Sends a byte payload and the dealer code and returns the Byte() that the service puts in
    ''' SaveDealerReturnByteWithTransactionResult. An empty or Nothing array is forwarded without
    ''' any check on this side.
    ''' </summary>
    Public Function SaveDealerReturnByteWithTransaction(ByVal byt As Byte(), ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaveDealerReturnByteWithTransactionRequest = New EmailReaderService.ws.SaveDealerReturnByteWithTransactionRequest()
        inValue.byt = byt
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface member so the call reaches the channel. A fault is thrown
        ' here before any result is read.
        Dim retVal As EmailReaderService.ws.SaveDealerReturnByteWithTransactionResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaveDealerReturnByteWithTransaction(inValue)
        ' Only the result bytes are returned to the caller.
        Return retVal.SaveDealerReturnByteWithTransactionResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object save. It forwards the request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SaveDealerReturnByteWithTransactionAsync(ByVal request As EmailReaderService.ws.SaveDealerReturnByteWithTransactionRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveDealerReturnByteWithTransactionResponse) Implements EmailReaderService.ws.wsMainSoap.SaveDealerReturnByteWithTransactionAsync
        Return MyBase.Channel.SaveDealerReturnByteWithTransactionAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the whole response, so the saved result is read from
    ''' SaveDealerReturnByteWithTransactionResult once the Task completes.
    ''' </summary>
    Public Function SaveDealerReturnByteWithTransactionAsync(ByVal byt As Byte(), ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveDealerReturnByteWithTransactionResponse)
        Dim inValue As EmailReaderService.ws.SaveDealerReturnByteWithTransactionRequest = New EmailReaderService.ws.SaveDealerReturnByteWithTransactionRequest()
        inValue.byt = byt
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaveDealerReturnByteWithTransactionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the despatch save. The response carries the DataSet result together
    ''' with DespatchID, IsSucssesfull and sError.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SaleDespatchSaveByte(ByVal request As EmailReaderService.ws.SaleDespatchSaveByteRequest) As EmailReaderService.ws.SaleDespatchSaveByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleDespatchSaveByte
        Return MyBase.Channel.SaleDespatchSaveByte(request)
    End Function
    
    ''' <summary>
    ''' Three parameters are ByRef. DespatchID, IsSucssesfull and sError go out in the request and
    ''' are then overwritten from the response, so the caller must pass variables it expects to be
    ''' refilled. The DataSet returned comes from SaleDespatchSaveByteResult.
    ''' </summary>
    Public Function SaleDespatchSaveByte(ByVal dsChangesByt As Byte(), ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnectByt As Byte(), ByRef sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaleDespatchSaveByteRequest = New EmailReaderService.ws.SaleDespatchSaveByteRequest()
        inValue.dsChangesByt = dsChangesByt
        ' The current values of the ByRef arguments are sent as well, so whatever the caller left
        ' in them reaches the service; an unset DespatchID, for example, goes out as 0.
        inValue.DespatchID = DespatchID
        inValue.IsSucssesfull = IsSucssesfull
        inValue.TypeOfDespatch = TypeOfDespatch
        inValue.dsConnectByt = dsConnectByt
        inValue.sError = sError
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.strDealerCode = strDealerCode
        ' The service call happens here, between sending the ByRef values and reading them back.
        Dim retVal As EmailReaderService.ws.SaleDespatchSaveByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleDespatchSaveByte(inValue)
        ' Copy-back happens only after the call returns. If the call throws, the caller's
        ' DespatchID, IsSucssesfull and sError keep the values they had before the call.
        DespatchID = retVal.DespatchID
        IsSucssesfull = retVal.IsSucssesfull
        sError = retVal.sError
        ' The three ByRef variables are refilled before the DataSet is returned, so they already
        ' hold the response values when the caller sees the result.
        Return retVal.SaleDespatchSaveByteResult
    End Function
    
    ''' <summary>
    ''' For this operation only the request-object Task form exists, and it is Public and part of
    ''' wsMainSoap. A Task cannot fill ByRef arguments, so the caller reads DespatchID,
    ''' IsSucssesfull and sError from the completed response.
    ''' </summary>
    Public Function SaleDespatchSaveByteAsync(ByVal request As EmailReaderService.ws.SaleDespatchSaveByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleDespatchSaveByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleDespatchSaveByteAsync
        Return MyBase.Channel.SaleDespatchSaveByteAsync(request)
    End Function
    
    ''' <summary>
    ''' The Decimal amounts are forwarded as given, with no rounding or range check on the client.
    ''' The DataSet returned is whatever the service builds.
    ''' </summary>
    Public Function CheckCustomerActualKitFundBalance(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal KitFundAmount As Decimal, ByVal KitFundDiscount As Decimal, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CheckCustomerActualKitFundBalance
        Return MyBase.Channel.CheckCustomerActualKitFundBalance(iCustomerID, iSaleOrderID, KitFundAmount, KitFundDiscount, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of the balance check, with the same five arguments.
    ''' </summary>
    Public Function CheckCustomerActualKitFundBalanceAsync(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal KitFundAmount As Decimal, ByVal KitFundDiscount As Decimal, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CheckCustomerActualKitFundBalanceAsync
        Return MyBase.Channel.CheckCustomerActualKitFundBalanceAsync(iCustomerID, iSaleOrderID, KitFundAmount, KitFundDiscount, strDealerCode)
    End Function
    
    ''' <summary>
    ''' FromDate and ToDate are sent as given. The client does not check that FromDate is earlier
    ''' than ToDate.
    ''' </summary>
    Public Function KitFundReport(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.KitFundReport
        Return MyBase.Channel.KitFundReport(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of the kit fund report, with the same ten arguments in the same order.
    ''' </summary>
    Public Function KitFundReportAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.KitFundReportAsync
        Return MyBase.Channel.KitFundReportAsync(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' LoggedInUser is an Integer here, while UpdateRejectedDealer takes ApprovedUser as a String.
    ''' Each call sends the type its own signature declares.
    ''' </summary>
    Public Function GetUnApprovedDealer(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal AccountManagerID As Integer, ByVal LoggedInUser As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetUnApprovedDealer
        Return MyBase.Channel.GetUnApprovedDealer(strDealerCode, DateFrom, DateTo, AccountManagerID, LoggedInUser)
    End Function
    
    ''' <summary>
    ''' Task twin of the unapproved dealer query.
    ''' </summary>
    Public Function GetUnApprovedDealerAsync(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal AccountManagerID As Integer, ByVal LoggedInUser As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetUnApprovedDealerAsync
        Return MyBase.Channel.GetUnApprovedDealerAsync(strDealerCode, DateFrom, DateTo, AccountManagerID, LoggedInUser)
    End Function
    
    ''' <summary>
    ''' Returns the Boolean the service replies with. A False reply and a fault are separate
    ''' outcomes, and only a fault raises an exception here.
    ''' </summary>
    Public Function UpdateRejectedDealer(ByVal customerID As Integer, ByVal Comment As String, ByVal ApprovedUser As String, ByVal strDealerCode As String, ByVal ApprovalStatus As Boolean) As Boolean Implements EmailReaderService.ws.wsMainSoap.UpdateRejectedDealer
        Return MyBase.Channel.UpdateRejectedDealer(customerID, Comment, ApprovedUser, strDealerCode, ApprovalStatus)
    End Function
    
    ''' <summary>
    ''' The Task's Boolean result carries the reply, and a fault surfaces through the Task instead
    ''' of a False value.
    ''' </summary>
    Public Function UpdateRejectedDealerAsync(ByVal customerID As Integer, ByVal Comment As String, ByVal ApprovedUser As String, ByVal strDealerCode As String, ByVal ApprovalStatus As Boolean) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.UpdateRejectedDealerAsync
        Return MyBase.Channel.UpdateRejectedDealerAsync(customerID, Comment, ApprovedUser, strDealerCode, ApprovalStatus)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, as the next several lookups do, and returns the DataSet the
    ''' service supplies.
    ''' </summary>
    Public Function ChannelApplicationList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ChannelApplicationList
        Return MyBase.Channel.ChannelApplicationList(strDealerCode)
    End Function
    
    Public Function ChannelApplicationListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ChannelApplicationListAsync
        Return MyBase.Channel.ChannelApplicationListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The format ID is forwarded as is, so whatever a zero or unknown ID yields is decided by the
    ''' service.
    ''' </summary>
    Public Function InsuranceFileFormatList(ByVal iInsuranceFileFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InsuranceFileFormatList
        Return MyBase.Channel.InsuranceFileFormatList(iInsuranceFileFormatID, strDealerCode)
    End Function
    
    Public Function InsuranceFileFormatListAsync(ByVal iInsuranceFileFormatID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InsuranceFileFormatListAsync
        Return MyBase.Channel.InsuranceFileFormatListAsync(iInsuranceFileFormatID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the service's DataSet unchanged.
    ''' </summary>
    Public Function UserGroupTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UserGroupTypeList
        Return MyBase.Channel.UserGroupTypeList(strDealerCode)
    End Function
    
    Public Function UserGroupTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UserGroupTypeListAsync
        Return MyBase.Channel.UserGroupTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' SiteID and the dealer code are the only inputs, and the returned DataSet is passed back
    ''' unchanged.
    ''' </summary>
    Public Function GetBaseDataForEmail(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetBaseDataForEmail
        Return MyBase.Channel.GetBaseDataForEmail(SiteID, strDealerCode)
    End Function
    
    Public Function GetBaseDataForEmailAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetBaseDataForEmailAsync
        Return MyBase.Channel.GetBaseDataForEmailAsync(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bAll is forwarded alongside iSaleOrderDetailID. How the two combine is up to the service,
    ''' not this client.
    ''' </summary>
    Public Function GetSaleOrderDetailList(ByVal iSaleOrderDetailID As Integer, ByVal bAll As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetSaleOrderDetailList
        Return MyBase.Channel.GetSaleOrderDetailList(iSaleOrderDetailID, bAll, strDealerCode)
    End Function
    
    Public Function GetSaleOrderDetailListAsync(ByVal iSaleOrderDetailID As Integer, ByVal bAll As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetSaleOrderDetailListAsync
        Return MyBase.Channel.GetSaleOrderDetailListAsync(iSaleOrderDetailID, bAll, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Boolean reply to the delete. A fault throws instead of returning
    ''' False.
    ''' </summary>
    Public Function ProductCategoryCommissionDelete(ByVal iProductCategoryCommissionID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionDelete
        Return MyBase.Channel.ProductCategoryCommissionDelete(iProductCategoryCommissionID, strDealerCode)
    End Function
    
    Public Function ProductCategoryCommissionDeleteAsync(ByVal iProductCategoryCommissionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionDeleteAsync
        Return MyBase.Channel.ProductCategoryCommissionDeleteAsync(iProductCategoryCommissionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter order is SiteID, ToDate, EmployeeID, FromDate, with ToDate ahead of FromDate.
    ''' Both are Date, so passing them positionally in from-to order would swap the range without a
    ''' compile error.
    ''' </summary>
    Public Function TIllDrawerActivityReport(ByVal SiteID As Integer, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TIllDrawerActivityReport
        Return MyBase.Channel.TIllDrawerActivityReport(SiteID, ToDate, EmployeeID, FromDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin with the same ToDate-before-FromDate order, so the same care with positional dates
    ''' applies.
    ''' </summary>
    Public Function TIllDrawerActivityReportAsync(ByVal SiteID As Integer, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TIllDrawerActivityReportAsync
        Return MyBase.Channel.TIllDrawerActivityReportAsync(SiteID, ToDate, EmployeeID, FromDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns no value, so returning normally only means the call finished without a fault. The
    ''' brackets let the keyword Date serve as a parameter name, and Time is a separate Date.
    ''' </summary>
    Public Sub TIllDrawerActivityInsert(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal WorkstationID As Integer, ByVal [Date] As Date, ByVal Time As Date, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.TIllDrawerActivityInsert
        MyBase.Channel.TIllDrawerActivityInsert(SiteID, EmployeeID, WorkstationID, [Date], Time, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Returns a plain Task with no result, and a failure of the insert call shows up on that Task.
    ''' </summary>
    Public Function TIllDrawerActivityInsertAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal WorkstationID As Integer, ByVal [Date] As Date, ByVal Time As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.TIllDrawerActivityInsertAsync
        Return MyBase.Channel.TIllDrawerActivityInsertAsync(SiteID, EmployeeID, WorkstationID, [Date], Time, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the loyalty customer search. The request carries the authentication
    ''' object, card number and dealer code.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CustomerSearchForLoyalty(ByVal request As EmailReaderService.ws.CustomerSearchForLoyaltyRequest) As EmailReaderService.ws.CustomerSearchForLoyaltyResponse Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForLoyalty
        Return MyBase.Channel.CustomerSearchForLoyalty(request)
    End Function
    
    ''' <summary>
    ''' cCalritroAuthentication goes into the request with the card number and dealer code, so
    ''' whatever the caller puts in it travels in that message. Nothing is passed on unchanged.
    ''' </summary>
    Public Function CustomerSearchForLoyalty(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerSearchForLoyaltyRequest = New EmailReaderService.ws.CustomerSearchForLoyaltyRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.LoyaltyCardNumber = LoyaltyCardNumber
        inValue.DealerCode = DealerCode
        ' Routed through the interface member to the channel. A fault is thrown here before the
        ' result is read.
        Dim retVal As EmailReaderService.ws.CustomerSearchForLoyaltyResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForLoyalty(inValue)
        ' Only the DataSet result is returned from the response.
        Return retVal.CustomerSearchForLoyaltyResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member. It forwards the request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CustomerSearchForLoyaltyAsync(ByVal request As EmailReaderService.ws.CustomerSearchForLoyaltyRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForLoyaltyResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchForLoyaltyAsync
        Return MyBase.Channel.CustomerSearchForLoyaltyAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the whole response, not the DataSet, so the caller reads
    ''' CustomerSearchForLoyaltyResult after completion.
    ''' </summary>
    Public Function CustomerSearchForLoyaltyAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchForLoyaltyResponse)
        Dim inValue As EmailReaderService.ws.CustomerSearchForLoyaltyRequest = New EmailReaderService.ws.CustomerSearchForLoyaltyRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.LoyaltyCardNumber = LoyaltyCardNumber
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).CustomerSearchForLoyaltyAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the promotions load. The request holds the authentication object and
    ''' the five lookup values.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LoadPromotions(ByVal request As EmailReaderService.ws.LoadPromotionsRequest) As EmailReaderService.ws.LoadPromotionsResponse Implements EmailReaderService.ws.wsMainSoap.LoadPromotions
        Return MyBase.Channel.LoadPromotions(request)
    End Function
    
    ''' <summary>
    ''' Copies six arguments into the request and returns only the LoadPromotionsResult DataSet.
    ''' CustomerID, SiteID and ChannelID are Integers, so zero is sent as zero.
    ''' </summary>
    Public Function LoadPromotions(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.LoadPromotionsRequest = New EmailReaderService.ws.LoadPromotionsRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.ChannelID = ChannelID
        inValue.LoyaltyCardNumber = LoyaltyCardNumber
        inValue.DealerCode = DealerCode
        ' The call goes through the interface member, and any service fault is thrown here.
        Dim retVal As EmailReaderService.ws.LoadPromotionsResponse = CType(Me,EmailReaderService.ws.wsMainSoap).LoadPromotions(inValue)
        Return retVal.LoadPromotionsResult
    End Function
    
    ''' <summary>
    ''' Task form of the request-object member, forwarding the request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LoadPromotionsAsync(ByVal request As EmailReaderService.ws.LoadPromotionsRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LoadPromotionsResponse) Implements EmailReaderService.ws.wsMainSoap.LoadPromotionsAsync
        Return MyBase.Channel.LoadPromotionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the full response. The DataSet sits in LoadPromotionsResult once the
    ''' Task completes.
    ''' </summary>
    Public Function LoadPromotionsAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.LoadPromotionsResponse)
        ' The six assignments mirror the synchronous overload, and the two lists are kept in step
        ' by hand.
        Dim inValue As EmailReaderService.ws.LoadPromotionsRequest = New EmailReaderService.ws.LoadPromotionsRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.CustomerID = CustomerID
        inValue.SiteID = SiteID
        inValue.ChannelID = ChannelID
        inValue.LoyaltyCardNumber = LoyaltyCardNumber
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).LoadPromotionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' SaleOrderID is a String here, while LoadWelcomeLetterSaleDetailsWeb takes salesOrderID as an
    ''' Integer. Callers must supply the type each signature declares.
    ''' </summary>
    Public Function LoadWelcomeLetterSaleDetails(ByVal DealarCode As String, ByVal SaleOrderID As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LoadWelcomeLetterSaleDetails
        Return MyBase.Channel.LoadWelcomeLetterSaleDetails(DealarCode, SaleOrderID)
    End Function
    
    ''' <summary>
    ''' Task twin, which also takes SaleOrderID as a String.
    ''' </summary>
    Public Function LoadWelcomeLetterSaleDetailsAsync(ByVal DealarCode As String, ByVal SaleOrderID As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LoadWelcomeLetterSaleDetailsAsync
        Return MyBase.Channel.LoadWelcomeLetterSaleDetailsAsync(DealarCode, SaleOrderID)
    End Function
    
    ''' <summary>
    ''' Four values are forwarded unchanged: the dealer code plus three Integer IDs.
    ''' </summary>
    Public Function LoadWelcomeLetterSaleDetailsWeb(ByVal dealerCode As String, ByVal salesOrderID As Integer, ByVal connectioID As Integer, ByVal templateID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LoadWelcomeLetterSaleDetailsWeb
        Return MyBase.Channel.LoadWelcomeLetterSaleDetailsWeb(dealerCode, salesOrderID, connectioID, templateID)
    End Function
    
    ''' <summary>
    ''' Task twin of the web variant, with the same four arguments.
    ''' </summary>
    Public Function LoadWelcomeLetterSaleDetailsWebAsync(ByVal dealerCode As String, ByVal salesOrderID As Integer, ByVal connectioID As Integer, ByVal templateID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LoadWelcomeLetterSaleDetailsWebAsync
        Return MyBase.Channel.LoadWelcomeLetterSaleDetailsWebAsync(dealerCode, salesOrderID, connectioID, templateID)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet the service sends for the given supplier ID.
    ''' </summary>
    Public Function getExternalSupplierDetails(ByVal dealerCode As String, ByVal externalSupplierID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.getExternalSupplierDetails
        Return MyBase.Channel.getExternalSupplierDetails(dealerCode, externalSupplierID)
    End Function
    
    ''' <summary>
    ''' Task twin of the supplier details lookup.
    ''' </summary>
    Public Function getExternalSupplierDetailsAsync(ByVal dealerCode As String, ByVal externalSupplierID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.getExternalSupplierDetailsAsync
        Return MyBase.Channel.getExternalSupplierDetailsAsync(dealerCode, externalSupplierID)
    End Function
    
    ''' <summary>
    ''' Returns a single Decimal rather than a DataSet. As a value type it can never be Nothing, so
    ''' the caller uses the number directly.
    ''' </summary>
    Public Function getTotalPaymentFromExternalSupplierInternalReference(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String) As Decimal Implements EmailReaderService.ws.wsMainSoap.getTotalPaymentFromExternalSupplierInternalReference
        Return MyBase.Channel.getTotalPaymentFromExternalSupplierInternalReference(dealerCode, ExternalSupplierInternalReference)
    End Function
    
    ''' <summary>
    ''' The Task's Decimal result carries the total once the reply arrives.
    ''' </summary>
    Public Function getTotalPaymentFromExternalSupplierInternalReferenceAsync(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String) As System.Threading.Tasks.Task(Of Decimal) Implements EmailReaderService.ws.wsMainSoap.getTotalPaymentFromExternalSupplierInternalReferenceAsync
        Return MyBase.Channel.getTotalPaymentFromExternalSupplierInternalReferenceAsync(dealerCode, ExternalSupplierInternalReference)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the service's DataSet unchanged.
    ''' </summary>
    Public Function GetConnectionCategoryWiseNetworkServiceProviderList(ByVal dealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetConnectionCategoryWiseNetworkServiceProviderList
        Return MyBase.Channel.GetConnectionCategoryWiseNetworkServiceProviderList(dealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of the network service provider list.
    ''' </summary>
    Public Function GetConnectionCategoryWiseNetworkServiceProviderListAsync(ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetConnectionCategoryWiseNetworkServiceProviderListAsync
        Return MyBase.Channel.GetConnectionCategoryWiseNetworkServiceProviderListAsync(dealerCode)
    End Function
    
    ''' <summary>
    ''' Reads the workflow data for one dealer code. WorkFlowSave below is the matching write.
    ''' </summary>
    Public Function GetWorkflow(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetWorkflow
        Return MyBase.Channel.GetWorkflow(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of the workflow read.
    ''' </summary>
    Public Function GetWorkflowAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetWorkflowAsync
        Return MyBase.Channel.GetWorkflowAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is serialized into the message, so the caller's DataSet is not the object the
    ''' service works on. Any changes the service makes come back only in the returned DataSet.
    ''' </summary>
    Public Function WorkFlowSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkFlowSave
        Return MyBase.Channel.WorkFlowSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task twin of the workflow save. The caller's dsChanges stays as it was, and the service's
    ''' result arrives through the Task.
    ''' </summary>
    Public Function WorkFlowSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkFlowSaveAsync
        Return MyBase.Channel.WorkFlowSaveAsync(dsChanges, strDealerCode)
    End Function
End Class
