' Client-side proxy for the product search operations of a SOAP web service, built on WCF's
' ClientBase so that calls reach the service through the inherited Channel for the wsMainSoap
' contract. Operations come in two shapes. Some pass their scalar arguments straight to the
' channel. Message-contract operations have two overloads: a request-object overload that forwards
' to the channel, and a flattened overload that copies each argument into a new request object,
' calls the request overload through the interface and unwraps the result field. The methods shown
' keep no state of their own, validate nothing and catch nothing, so channel faults and timeouts
' reach the caller unchanged.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Flattened form of the synchronising search. The ten arguments are packed into a
    ''' ProductSynchronisingSearchRequest, the call goes through the wsMainSoap interface with that
    ''' request, and only the DataSet inside the response comes back. bActiveOnly is a Boolean here,
    ''' whereas the retail searches below take their active flag as an Integer. ModifiedDate is a
    ''' Date value type, so it can never be Nothing; a caller that leaves it unset sends Date's
    ''' default minimum value.
    ''' </summary>
    Public Function ProductSynchronisingSearch1(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request object is created on every call and held only in a local, so concurrent
        ' calls on the same client do not share request state.
        Dim inValue As EmailReaderService.ws.ProductSynchronisingSearchRequest = New EmailReaderService.ws.ProductSynchronisingSearchRequest()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sSupplierIDList = sSupplierIDList
        inValue.iProductClassID = iProductClassID
        inValue.iProductTypeID = iProductTypeID
        inValue.iManufacturerID = iManufacturerID
        inValue.bActiveOnly = bActiveOnly
        inValue.ModifiedDate = ModifiedDate
        inValue.SearchingDealerCode = SearchingDealerCode
        inValue.strDealerCode = strDealerCode
        ' The cast sends the call to the contract member that takes the whole request object, the
        ' same path the Advanced overloads use. Any communication or fault exception raised by
        ' that call leaves this method unhandled.
        Dim retVal As EmailReaderService.ws.ProductSynchronisingSearchResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSynchronisingSearch1(inValue)
        ' Only the result field is handed back, so callers of this overload get the DataSet
        ' directly and never see the response wrapper.
        Return retVal.ProductSynchronisingSearchResult
    End Function
    
    ''' <summary>
    ''' Task-based form that takes a ready-built request. It hands the request to the channel's
    ''' async operation and returns that task without awaiting it, so the caller receives the whole
    ''' response wrapper and must read ProductSynchronisingSearchResult from it. EditorBrowsable
    ''' Advanced hides this overload from IntelliSense under default editor settings, which steers
    ''' callers toward the flattened overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSynchronisingSearch1Async(ByVal request As EmailReaderService.ws.ProductSynchronisingSearchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSynchronisingSearchResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSearch1Async
        Return MyBase.Channel.ProductSynchronisingSearch1Async(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the flattened synchronising search. Unlike the synchronous form it
    ''' returns a Task of the response wrapper, not a Task of DataSet, because it passes back the
    ''' interface call's task without unwrapping it. Read ProductSynchronisingSearchResult from the
    ''' completed response.
    ''' </summary>
    Public Function ProductSynchronisingSearch1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSynchronisingSearchResponse)
        ' The request is filled on the calling thread before the call starts, so the argument
        ' values are fixed at call time, not when the task completes.
        Dim inValue As EmailReaderService.ws.ProductSynchronisingSearchRequest = New EmailReaderService.ws.ProductSynchronisingSearchRequest()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sSupplierIDList = sSupplierIDList
        inValue.iProductClassID = iProductClassID
        inValue.iProductTypeID = iProductTypeID
        inValue.iManufacturerID = iManufacturerID
        inValue.bActiveOnly = bActiveOnly
        inValue.ModifiedDate = ModifiedDate
        inValue.SearchingDealerCode = SearchingDealerCode
        inValue.strDealerCode = strDealerCode
        ' No continuation is added here: the task from the interface call is returned as is, and
        ' completion and faults are observed through it by the caller.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSynchronisingSearch1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Plain pass-through operation. Its contract signature takes the four scalar arguments
    ''' directly, so there is no request wrapper to build and the DataSet comes straight back from
    ''' the channel.
    ''' </summary>
    Public Function ProductSynchronisingSearchForService(ByVal ProductIDs As String, ByVal dealerCode As String, ByVal mDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSearchForService
        ' Arguments are positional. dealerCode and strDealerCode are both strings, so swapping
        ' them would still compile but would send each value in the other's slot.
        Return MyBase.Channel.ProductSynchronisingSearchForService(ProductIDs, dealerCode, mDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based pass-through. Here the task yields the DataSet itself, because this operation has
    ''' no response wrapper.
    ''' </summary>
    Public Function ProductSynchronisingSearchForServiceAsync(ByVal ProductIDs As String, ByVal dealerCode As String, ByVal mDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSearchForServiceAsync
        Return MyBase.Channel.ProductSynchronisingSearchForServiceAsync(ProductIDs, dealerCode, mDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Retail product search passed straight to the channel with seventeen positional arguments.
    ''' The active flag bActive is an Integer and is forwarded with no conversion or range check.
    ''' </summary>
    Public Function ProductSearchRetail(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetail
        ' Most arguments are Integers, so a misordered pair such as iCountryID and iSiteID
        ' compiles silently. Keep this list in the same order as the parameter list and the
        ' contract.
        Return MyBase.Channel.ProductSearchRetail(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ProductSearchRetail with the same seventeen arguments in the same order. Its
    ''' task yields the DataSet directly.
    ''' </summary>
    Public Function ProductSearchRetailAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetailAsync
        Return MyBase.Channel.ProductSearchRetailAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same as ProductSearchRetail plus iProductTypeID, which sits right after iProductCategoryID.
    ''' That single insertion shifts every later argument one position compared with the first
    ''' version, so the two signatures are not interchangeable.
    ''' </summary>
    Public Function ProductSearchRetail2(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetail2
        ' iProductTypeID is the ninth positional argument here, matching its place in the
        ' parameter list above.
        Return MyBase.Channel.ProductSearchRetail2(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of ProductSearchRetail2 with the same eighteen arguments in the same order;
    ''' its task yields the DataSet.
    ''' </summary>
    Public Function ProductSearchRetail2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetail2Async
        Return MyBase.Channel.ProductSearchRetail2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-object form of the byte-returning retail search. It forwards the request to the
    ''' channel and returns the full response wrapper. Advanced browsability keeps it out of default
    ''' IntelliSense lists, so callers normally use the flattened overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchRetailByte(ByVal request As EmailReaderService.ws.ProductSearchRetailByteRequest) As EmailReaderService.ws.ProductSearchRetailByteResponse Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetailByte
        Return MyBase.Channel.ProductSearchRetailByte(request)
    End Function
    
    ''' <summary>
    ''' Flattened byte search. It takes the same seventeen arguments as ProductSearchRetail but goes
    ''' through a message-contract request and returns a Byte array instead of a DataSet. Each
    ''' argument is copied into the matching request property, the request overload is called
    ''' through the interface, and ProductSearchRetailByteResult is returned.
    ''' </summary>
    Public Function ProductSearchRetailByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As Byte()
        ' This request type belongs to this operation alone; ProductSearchRetailByte2 uses its own
        ' request type, which adds a product type field.
        Dim inValue As EmailReaderService.ws.ProductSearchRetailByteRequest = New EmailReaderService.ws.ProductSearchRetailByteRequest()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        ' bActive is copied as an Integer into the request, exactly as given.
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
        inValue.strDealerCode = strDealerCode
        ' Dispatching through the interface reaches the request overload above, which is where the
        ' channel is actually used.
        Dim retVal As EmailReaderService.ws.ProductSearchRetailByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchRetailByte(inValue)
        ' Only the byte array is returned; the rest of the response wrapper is dropped.
        Return retVal.ProductSearchRetailByteResult
    End Function
    
    ''' <summary>
    ''' Task-based request-object form. It returns the channel task without awaiting it, so the
    ''' caller gets the response wrapper and reads ProductSearchRetailByteResult from it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchRetailByteAsync(ByVal request As EmailReaderService.ws.ProductSearchRetailByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchRetailByteResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetailByteAsync
        Return MyBase.Channel.ProductSearchRetailByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Flattened async byte search. Its return type is a Task of the response wrapper rather than a
    ''' Task of Byte(), so it has a different shape from the synchronous flattened form, which
    ''' unwraps the bytes.
    ''' </summary>
    Public Function ProductSearchRetailByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchRetailByteResponse)
        Dim inValue As EmailReaderService.ws.ProductSearchRetailByteRequest = New EmailReaderService.ws.ProductSearchRetailByteRequest()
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
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the async request overload above and returns its
        ' task without awaiting.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchRetailByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for the second byte search. Its request carries iProductTypeID in
    ''' addition to the ProductSearchRetailByte fields, and the response is returned whole.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchRetailByte2(ByVal request As EmailReaderService.ws.ProductSearchRetailByte2Request) As EmailReaderService.ws.ProductSearchRetailByte2Response Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetailByte2
        Return MyBase.Channel.ProductSearchRetailByte2(request)
    End Function
    
    ''' <summary>
    ''' Flattened second byte search with eighteen arguments: the seventeen of
    ''' ProductSearchRetailByte plus iProductTypeID after iProductCategoryID. They are copied into a
    ''' ProductSearchRetailByte2Request, and the unwrapped byte array is returned.
    ''' </summary>
    Public Function ProductSearchRetailByte2(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProductSearchRetailByte2Request = New EmailReaderService.ws.ProductSearchRetailByte2Request()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        ' This is the only field the request adds over ProductSearchRetailByteRequest. Integer has
        ' no null state, so an unset value is sent as 0.
        inValue.iProductTypeID = iProductTypeID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface to the ProductSearchRetailByte2 request overload above;
        ' exceptions from the channel are not caught here.
        Dim retVal As EmailReaderService.ws.ProductSearchRetailByte2Response = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchRetailByte2(inValue)
        ' Returns ProductSearchRetailByte2Result alone, discarding the wrapper.
        Return retVal.ProductSearchRetailByte2Result
    End Function
    
    ''' <summary>
    ''' Async request-object form for the second byte search. The channel task is returned
    ''' unawaited, and it yields the whole response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchRetailByte2Async(ByVal request As EmailReaderService.ws.ProductSearchRetailByte2Request) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchRetailByte2Response) Implements EmailReaderService.ws.wsMainSoap.ProductSearchRetailByte2Async
        Return MyBase.Channel.ProductSearchRetailByte2Async(request)
    End Function
    
    ''' <summary>
    ''' Flattened async form with the same eighteen arguments as the synchronous one. It returns the
    ''' response-wrapper task, not the bytes, so the caller must read ProductSearchRetailByte2Result
    ''' after awaiting.
    ''' </summary>
    Public Function ProductSearchRetailByte2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchRetailByte2Response)
        Dim inValue As EmailReaderService.ws.ProductSearchRetailByte2Request = New EmailReaderService.ws.ProductSearchRetailByte2Request()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        inValue.sManufacturer = sManufacturer
        inValue.iSupplierID = iSupplierID
        inValue.sAccCode = sAccCode
        inValue.bActive = bActive
        inValue.iProductClassID = iProductClassID
        inValue.iProductCategoryID = iProductCategoryID
        inValue.iProductTypeID = iProductTypeID
        inValue.sBarcode = sBarcode
        inValue.sDescription = sDescription
        inValue.iDepartmentID = iDepartmentID
        inValue.sAttribute = sAttribute
        inValue.iCountryID = iCountryID
        inValue.iSiteID = iSiteID
        inValue.iProductHandsetID = iProductHandsetID
        inValue.iProductTariffID = iProductTariffID
        inValue.strDealerCode = strDealerCode
        ' Hands back the task from the async request overload unchanged.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchRetailByte2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the channel search for net dealers. It forwards the prepared request
    ''' to the channel and returns the full response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelForNetDelaers(ByVal request As EmailReaderService.ws.ProductSearchChannelForNetDelaersRequest) As EmailReaderService.ws.ProductSearchChannelForNetDelaersResponse Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelForNetDelaers
        Return MyBase.Channel.ProductSearchChannelForNetDelaers(request)
    End Function
    
    ''' <summary>
    ''' Channel product search with thirty-seven arguments: the sixteen retail filters of
    ''' ProductSearchRetailByte, then twenty-one more, from SearchType through DealerCode. The
    ''' dealer code comes last and is named DealerCode, unlike the strDealerCode used by the retail
    ''' searches. Every argument is copied into a ProductSearchChannelForNetDelaersRequest, the
    ''' request overload is called through the interface, and the byte-array result is returned.
    ''' </summary>
    Public Function ProductSearchChannelForNetDelaers(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As Byte()
        ' Every field of the request is filled explicitly below, so no request property keeps a
        ' default value set elsewhere.
        Dim inValue As EmailReaderService.ws.ProductSearchChannelForNetDelaersRequest = New EmailReaderService.ws.ProductSearchChannelForNetDelaersRequest()
        inValue.sName = sName
        inValue.sProductCode = sProductCode
        ' sManufacturer (text) and ManufacturerID (number) are both sent; this client does not
        ' reconcile them when they disagree.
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
        ' IsSharerTariff and IsPurchasedByCustomer are true Booleans, unlike the Integer bActive
        ' above.
        inValue.IsSharerTariff = IsSharerTariff
        inValue.TariffType = TariffType
        inValue.CustomerID = CustomerID
        inValue.TrackableNumber = TrackableNumber
        inValue.BusinessTypeID = BusinessTypeID
        ' SaleDate is a non-nullable Date, so an unset value is sent as Date's minimum value.
        inValue.SaleDate = SaleDate
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        ' DateFrom and DateTo are copied as given, with no check that DateFrom comes before
        ' DateTo.
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' The call goes through the interface to the request overload above, which passes the
        ' request to the channel.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelForNetDelaersResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannelForNetDelaers(inValue)
        ' Only the byte-array result leaves this method.
        Return retVal.ProductSearchChannelForNetDelaersResult
    End Function
    
    ''' <summary>
    ''' Async request-object form. It returns the channel's task unawaited, and that task yields the
    ''' full response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannelForNetDelaersAsync(ByVal request As EmailReaderService.ws.ProductSearchChannelForNetDelaersRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelForNetDelaersResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannelForNetDelaersAsync
        Return MyBase.Channel.ProductSearchChannelForNetDelaersAsync(request)
    End Function
    
    ''' <summary>
    ''' Flattened async form with the same thirty-seven arguments. It returns a Task of the response
    ''' wrapper, so callers read ProductSearchChannelForNetDelaersResult themselves once the task
    ''' completes.
    ''' </summary>
    Public Function ProductSearchChannelForNetDelaersAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelForNetDelaersResponse)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelForNetDelaersRequest = New EmailReaderService.ws.ProductSearchChannelForNetDelaersRequest()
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
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Returns the interface call's task directly, without awaiting or unwrapping it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannelForNetDelaersAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the search that adds an exchange rate. It is forwarded to the channel
    ''' and the response wrapper is returned whole.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchWithFCColumn(ByVal request As EmailReaderService.ws.ProductSearchWithFCColumnRequest) As EmailReaderService.ws.ProductSearchWithFCColumnResponse Implements EmailReaderService.ws.wsMainSoap.ProductSearchWithFCColumn
        Return MyBase.Channel.ProductSearchWithFCColumn(request)
    End Function
    
    ''' <summary>
    ''' Takes the same thirty-seven arguments as ProductSearchChannelForNetDelaers plus
    ''' ExchangeRate, a Decimal placed between SaleDate and IsPurchasedByCustomer, for thirty-eight
    ''' in all. The byte-array result is unwrapped from ProductSearchWithFCColumnResponse.
    ''' </summary>
    Public Function ProductSearchWithFCColumn(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.ProductSearchWithFCColumnRequest = New EmailReaderService.ws.ProductSearchWithFCColumnRequest()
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
        ' ExchangeRate is a Decimal rather than a Double, so the caller's value is held exactly in
        ' base ten; zero or negative rates pass through unchecked.
        inValue.ExchangeRate = ExchangeRate
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Dispatches through the interface to the request overload above; nothing here catches
        ' faults.
        Dim retVal As EmailReaderService.ws.ProductSearchWithFCColumnResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchWithFCColumn(inValue)
        ' Returns ProductSearchWithFCColumnResult alone.
        Return retVal.ProductSearchWithFCColumnResult
    End Function
    
    ''' <summary>
    ''' Async request-object form. It returns the channel task unawaited, and the task yields the
    ''' response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchWithFCColumnAsync(ByVal request As EmailReaderService.ws.ProductSearchWithFCColumnRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchWithFCColumnResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSearchWithFCColumnAsync
        Return MyBase.Channel.ProductSearchWithFCColumnAsync(request)
    End Function
    
    ''' <summary>
    ''' Flattened async form with the same thirty-eight arguments. Callers await the response
    ''' wrapper and read ProductSearchWithFCColumnResult from it.
    ''' </summary>
    Public Function ProductSearchWithFCColumnAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchWithFCColumnResponse)
        Dim inValue As EmailReaderService.ws.ProductSearchWithFCColumnRequest = New EmailReaderService.ws.ProductSearchWithFCColumnRequest()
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
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Passes back the task from the interface call unchanged.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchWithFCColumnAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the DataSet-returning channel search. The request type is
    ''' ProductSearchChannelRequest, without the 1 suffix the method name carries, and the response
    ''' wrapper is returned whole.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannel1(ByVal request As EmailReaderService.ws.ProductSearchChannelRequest) As EmailReaderService.ws.ProductSearchChannelResponse Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannel1
        Return MyBase.Channel.ProductSearchChannel1(request)
    End Function
    
    ''' <summary>
    ''' Channel search that returns a DataSet rather than bytes. Its thirty-six arguments match
    ''' ProductSearchChannelForNetDelaers except that SaleDate is absent, so IsPurchasedByCustomer
    ''' follows BusinessTypeID directly. Reusing an argument list from the byte searches therefore
    ''' needs SaleDate removed, or every later position shifts.
    ''' </summary>
    Public Function ProductSearchChannel1(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductSearchChannelRequest = New EmailReaderService.ws.ProductSearchChannelRequest()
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
        ' This request has no SaleDate field; IsPurchasedByCustomer is the next field after
        ' BusinessTypeID.
        inValue.IsPurchasedByCustomer = IsPurchasedByCustomer
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.PurchasedCustomerID = PurchasedCustomerID
        inValue.DealerCode = DealerCode
        ' Goes through the interface to the ProductSearchChannel1 request overload above.
        Dim retVal As EmailReaderService.ws.ProductSearchChannelResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannel1(inValue)
        ' The field read is ProductSearchChannelResult, named after the request type rather than
        ' after the method.
        Return retVal.ProductSearchChannelResult
    End Function
    
    ''' <summary>
    ''' Async request-object form. The channel task is returned unawaited and yields the
    ''' ProductSearchChannelResponse wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannel1Async(ByVal request As EmailReaderService.ws.ProductSearchChannelRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelResponse) Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannel1Async
        Return MyBase.Channel.ProductSearchChannel1Async(request)
    End Function
    
    ''' <summary>
    ''' Flattened async form with the same thirty-six arguments. It returns the response-wrapper
    ''' task rather than a Task of DataSet.
    ''' </summary>
    Public Function ProductSearchChannel1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchChannelResponse)
        Dim inValue As EmailReaderService.ws.ProductSearchChannelRequest = New EmailReaderService.ws.ProductSearchChannelRequest()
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
        ' Returns the task from the async request overload without awaiting it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchChannel1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form only. It takes a ProductSearchChannelWithFulfillmentSiteID message and
    ''' returns the ProductSearchChannelWithFulfillmentSiteID1 response straight from the channel,
    ''' so callers build the request themselves and read the result from the returned message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchChannel2(ByVal request As EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID) As EmailReaderService.ws.ProductSearchChannelWithFulfillmentSiteID1 Implements EmailReaderService.ws.wsMainSoap.ProductSearchChannel2
        ' Synchronous call on the channel; it blocks until the response arrives or the channel
        ' throws.
        Return MyBase.Channel.ProductSearchChannel2(request)
    End Function
    
End Class
