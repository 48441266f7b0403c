' Wraps a SOAP service contract in a WCF client so the rest of the program can call product,
' handset, tariff and reporting operations as ordinary methods. Nearly every operation comes as a
' blocking method and a Task-returning method, and both pass their arguments unchanged to the
' channel that the ClientBase base class supplies. A few operations take a single request message
' object. For those, a hidden overload hands the message to the channel, and a visible overload
' with flat parameters builds the message, calls the hidden one through the contract interface,
' and unwraps the reply. The class keeps no state of its own besides the channel it inherits.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocks the calling thread until the service replies or the binding's timeout passes, then
    ''' returns the DataSet that the channel deserialized. No exception is caught here, so WCF
    ''' communication, timeout and fault exceptions reach the caller unchanged. In the WCF client
    ''' model a faulted channel can't carry further calls, so a caller that catches such an error
    ''' must create a new client rather than reuse this one.
    ''' </summary>
    Public Function ProductCategoryCashBackPaymentTermDetailsList(ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCashBackPaymentTermDetailsList
        Return MyBase.Channel.ProductCategoryCashBackPaymentTermDetailsList(CountryID, ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same operation as the blocking version, but it returns the channel's Task directly, without
    ''' awaiting it, so any transport or fault error appears when the Task is awaited or its Result
    ''' is read, not when this method returns. The method is not marked Async and adds no
    ''' continuation of its own.
    ''' </summary>
    Public Function ProductCategoryCashBackPaymentTermDetailsListAsync(ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCashBackPaymentTermDetailsListAsync
        Return MyBase.Channel.ProductCategoryCashBackPaymentTermDetailsListAsync(CountryID, ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends only the dealer code and returns whatever DataSet the service builds from it. The
    ''' client does no caching, so each call is a fresh round trip.
    ''' </summary>
    Public Function ProductClassProductCategoryList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassProductCategoryList
        Return MyBase.Channel.ProductClassProductCategoryList(strDealerCode)
    End Function
    
    Public Function ProductClassProductCategoryListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassProductCategoryListAsync
        Return MyBase.Channel.ProductClassProductCategoryListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the network ID and dealer code in that order, which must match the contract's order
    ''' because both are forwarded by position. Swapping two Integer arguments in a call would still
    ''' compile under Option Strict and would send the wrong values.
    ''' </summary>
    Public Function ProductClassProductCategoryListByNetworkID(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassProductCategoryListByNetworkID
        Return MyBase.Channel.ProductClassProductCategoryListByNetworkID(iNetworkID, strDealerCode)
    End Function
    
    Public Function ProductClassProductCategoryListByNetworkIDAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassProductCategoryListByNetworkIDAsync
        Return MyBase.Channel.ProductClassProductCategoryListByNetworkIDAsync(iNetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the same network ID and dealer code pair as the category list by network above, but
    ''' calls a different contract operation, so the two results can differ in shape.
    ''' </summary>
    Public Function ProductClassListByNetworkID(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassListByNetworkID
        Return MyBase.Channel.ProductClassListByNetworkID(iNetworkID, strDealerCode)
    End Function
    
    Public Function ProductClassListByNetworkIDAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassListByNetworkIDAsync
        Return MyBase.Channel.ProductClassListByNetworkIDAsync(iNetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes to the service and returns the DataSet the service sends back.
    ''' The reply is a separate object deserialized from the response message, so a caller that
    ''' needs the saved state must read the returned DataSet rather than the one it passed in.
    ''' </summary>
    Public Function ProductClassProductCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassProductCategorySave
        Return MyBase.Channel.ProductClassProductCategorySave(dsChanges, strDealerCode)
    End Function
    
    Public Function ProductClassProductCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassProductCategorySaveAsync
        Return MyBase.Channel.ProductClassProductCategorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Filters by a single product class ID plus the dealer code. The Task version below follows
    ''' the same argument order.
    ''' </summary>
    Public Function GetProductCategoryListByProductClassID(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetProductCategoryListByProductClassID
        Return MyBase.Channel.GetProductCategoryListByProductClassID(iProductClassID, strDealerCode)
    End Function
    
    Public Function GetProductCategoryListByProductClassIDAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetProductCategoryListByProductClassIDAsync
        Return MyBase.Channel.GetProductCategoryListByProductClassIDAsync(iProductClassID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the product class ID first and the network ID second. Both are Integers, so the
    ''' compiler cannot catch them in the wrong order, and the service receives them exactly as
    ''' positioned here.
    ''' </summary>
    Public Function GetProductClassProductCategoryListByProductClassID(ByVal iProductClassID As Integer, ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetProductClassProductCategoryListByProductClassID
        Return MyBase.Channel.GetProductClassProductCategoryListByProductClassID(iProductClassID, iNetworkID, strDealerCode)
    End Function
    
    Public Function GetProductClassProductCategoryListByProductClassIDAsync(ByVal iProductClassID As Integer, ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetProductClassProductCategoryListByProductClassIDAsync
        Return MyBase.Channel.GetProductClassProductCategoryListByProductClassIDAsync(iProductClassID, iNetworkID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards seven arguments, including a Date and a Boolean, unchanged. The Date goes out as
    ''' the caller passes it, since nothing here converts its kind or time zone.
    ''' </summary>
    Public Function BestDealReport(ByVal bFuture As Boolean, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BestDealReport
        Return MyBase.Channel.BestDealReport(bFuture, CountryID, SelectedDate, NetworkID, HandsetID, TariffID, strDealerCode)
    End Function
    
    Public Function BestDealReportAsync(ByVal bFuture As Boolean, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BestDealReportAsync
        Return MyBase.Channel.BestDealReportAsync(bFuture, CountryID, SelectedDate, NetworkID, HandsetID, TariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes a product ID, an effective date, a Latest flag and the dealer code to the contract.
    ''' The method neither checks nor combines the flag and the date; the service decides what they
    ''' mean together.
    ''' </summary>
    Public Function HandsetTariffPriceForSynchronizing(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceForSynchronizing
        Return MyBase.Channel.HandsetTariffPriceForSynchronizing(ProductID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    Public Function HandsetTariffPriceForSynchronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceForSynchronizingAsync
        Return MyBase.Channel.HandsetTariffPriceForSynchronizingAsync(ProductID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Differs from the price version above only by an extra supplier ID placed after the product
    ''' ID. Callers that switch between the two must insert that argument in the second position.
    ''' </summary>
    Public Function HandsetTariffCommissionForSynchronizing(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCommissionForSynchronizing
        Return MyBase.Channel.HandsetTariffCommissionForSynchronizing(ProductID, SupplierID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    Public Function HandsetTariffCommissionForSynchronizingAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCommissionForSynchronizingAsync
        Return MyBase.Channel.HandsetTariffCommissionForSynchronizingAsync(ProductID, SupplierID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the matrix as a DataSet, while the Byte overloads below take the same first eight
    ''' arguments plus the dealer code but return the reply as a byte array wrapped in a response
    ''' message.
    ''' </summary>
    Public Function HansetTariffMetrix(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HansetTariffMetrix
        Return MyBase.Channel.HansetTariffMetrix(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode)
    End Function
    
    Public Function HansetTariffMetrixAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HansetTariffMetrixAsync
        Return MyBase.Channel.HansetTariffMetrixAsync(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden from IntelliSense by EditorBrowsableState.Advanced, this is the member that actually
    ''' implements the contract operation: it hands the whole request message to the channel and
    ''' returns the whole response message. The flat-parameter overload below is the one meant for
    ''' everyday calls.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HansetTariffMetrixByte(ByVal request As EmailReaderService.ws.HansetTariffMetrixByteRequest) As EmailReaderService.ws.HansetTariffMetrixByteResponse Implements EmailReaderService.ws.wsMainSoap.HansetTariffMetrixByte
        Return MyBase.Channel.HansetTariffMetrixByte(request)
    End Function
    
    ''' <summary>
    ''' Gives callers a flat parameter list for an operation whose contract is expressed as one
    ''' request message. It fills a new request object, sends it, and returns only the byte array
    ''' from the reply.
    ''' </summary>
    Public Function HansetTariffMetrixByte(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String) As Byte()
        ' Each parameter is copied into a field of the same name on a fresh request. For example,
        ' a call with bFuture True, ProductCategoryID 3 and SupplierID 7 yields a request whose
        ' bFuture, ProductCategoryID and SupplierID fields hold True, 3 and 7, and the remaining
        ' six fields likewise.
        Dim inValue As EmailReaderService.ws.HansetTariffMetrixByteRequest = New EmailReaderService.ws.HansetTariffMetrixByteRequest()
        inValue.bFuture = bFuture
        inValue.ProductCategoryID = ProductCategoryID
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.SelectedDate = SelectedDate
        inValue.NetworkID = NetworkID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.strDealerCode = strDealerCode
        ' The cast to the contract interface makes the call go through the interface member, which
        ' is the request-taking overload above, so the message reaches the channel in one place
        ' whichever overload the caller used.
        Dim retVal As EmailReaderService.ws.HansetTariffMetrixByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).HansetTariffMetrixByte(inValue)
        ' Only the result property of the response is returned; any other content the response
        ' object carries is dropped at this point.
        Return retVal.HansetTariffMetrixByteResult
    End Function
    
    ''' <summary>
    ''' Task counterpart of the hidden request overload: it returns the channel's Task of the full
    ''' response message without waiting for it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HansetTariffMetrixByteAsync(ByVal request As EmailReaderService.ws.HansetTariffMetrixByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.HansetTariffMetrixByteResponse) Implements EmailReaderService.ws.wsMainSoap.HansetTariffMetrixByteAsync
        Return MyBase.Channel.HansetTariffMetrixByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking flat overload, this one returns a Task of the response message rather
    ''' than of the byte array, so the caller must read HansetTariffMetrixByteResult from the
    ''' awaited response to get the bytes.
    ''' </summary>
    Public Function HansetTariffMetrixByteAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.HansetTariffMetrixByteResponse)
        Dim inValue As EmailReaderService.ws.HansetTariffMetrixByteRequest = New EmailReaderService.ws.HansetTariffMetrixByteRequest()
        inValue.bFuture = bFuture
        inValue.ProductCategoryID = ProductCategoryID
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.SelectedDate = SelectedDate
        inValue.NetworkID = NetworkID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.strDealerCode = strDealerCode
        ' Builds the request the same way as the blocking overload and returns the Task from the
        ' interface call unawaited, so errors from sending surface only when the Task is observed.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).HansetTariffMetrixByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden message-level implementation of the add-on matrix operation; the request type carries
    ''' two more fields than the plain matrix request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HansetTariffMetrixForAddonByte(ByVal request As EmailReaderService.ws.HansetTariffMetrixForAddonByteRequest) As EmailReaderService.ws.HansetTariffMetrixForAddonByteResponse Implements EmailReaderService.ws.wsMainSoap.HansetTariffMetrixForAddonByte
        Return MyBase.Channel.HansetTariffMetrixForAddonByte(request)
    End Function
    
    ''' <summary>
    ''' Mirrors the plain matrix byte overload, adding ElementName and IsTariffCategory between
    ''' ConnectionTypeID and the dealer code. The flat signature must keep that order, because
    ''' callers pass the arguments by position.
    ''' </summary>
    Public Function HansetTariffMetrixForAddonByte(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal ElementName As String, ByVal IsTariffCategory As Boolean, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.HansetTariffMetrixForAddonByteRequest = New EmailReaderService.ws.HansetTariffMetrixForAddonByteRequest()
        inValue.bFuture = bFuture
        inValue.ProductCategoryID = ProductCategoryID
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.SelectedDate = SelectedDate
        inValue.NetworkID = NetworkID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ConnectionTypeID = ConnectionTypeID
        ' The two extra add-on fields are set just like the others; an ElementName of Nothing is
        ' passed through as Nothing, since nothing here checks it.
        inValue.ElementName = ElementName
        inValue.IsTariffCategory = IsTariffCategory
        inValue.strDealerCode = strDealerCode
        ' Dispatching through the contract interface reaches the request overload above, which
        ' forwards to the channel; the reply's add-on result is then the only value returned.
        Dim retVal As EmailReaderService.ws.HansetTariffMetrixForAddonByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).HansetTariffMetrixForAddonByte(inValue)
        Return retVal.HansetTariffMetrixForAddonByteResult
    End Function
    
    ''' <summary>
    ''' Task form of the hidden add-on operation, returning the response message unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HansetTariffMetrixForAddonByteAsync(ByVal request As EmailReaderService.ws.HansetTariffMetrixForAddonByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.HansetTariffMetrixForAddonByteResponse) Implements EmailReaderService.ws.wsMainSoap.HansetTariffMetrixForAddonByteAsync
        Return MyBase.Channel.HansetTariffMetrixForAddonByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the add-on response message, not of the bytes, so the caller unwraps
    ''' HansetTariffMetrixForAddonByteResult after awaiting.
    ''' </summary>
    Public Function HansetTariffMetrixForAddonByteAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal ElementName As String, ByVal IsTariffCategory As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.HansetTariffMetrixForAddonByteResponse)
        Dim inValue As EmailReaderService.ws.HansetTariffMetrixForAddonByteRequest = New EmailReaderService.ws.HansetTariffMetrixForAddonByteRequest()
        inValue.bFuture = bFuture
        inValue.ProductCategoryID = ProductCategoryID
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.SelectedDate = SelectedDate
        inValue.NetworkID = NetworkID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.ElementName = ElementName
        inValue.IsTariffCategory = IsTariffCategory
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).HansetTariffMetrixForAddonByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Returns only the Boolean the service sends back. Any detail about why the calculation did or
    ''' did not succeed stays on the service side, unless the service raises a fault, which this
    ''' method lets through.
    ''' </summary>
    Public Function CalculateGPDailyTotal(ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal EffectiveDate As Date, ByVal WithConnectedStatus As Boolean, ByVal DealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CalculateGPDailyTotal
        Return MyBase.Channel.CalculateGPDailyTotal(InvoiceID, ConnectionID, EffectiveDate, WithConnectedStatus, DealerCode)
    End Function
    
    Public Function CalculateGPDailyTotalAsync(ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal EffectiveDate As Date, ByVal WithConnectedStatus As Boolean, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CalculateGPDailyTotalAsync
        Return MyBase.Channel.CalculateGPDailyTotalAsync(InvoiceID, ConnectionID, EffectiveDate, WithConnectedStatus, DealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the sale order ID, employee ID and dealer code, and returns the service's Boolean
    ''' result unchanged. A False reply is a normal return value, not an exception.
    ''' </summary>
    Public Function CancelLayaway(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CancelLayaway
        Return MyBase.Channel.CancelLayaway(SaleOrderID, EmployeeID, DealerCode)
    End Function
    
    Public Function CancelLayawayAsync(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CancelLayawayAsync
        Return MyBase.Channel.CancelLayawayAsync(SaleOrderID, EmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Four Integer IDs come before the dealer code; all are forwarded by position, so their order
    ''' here is the order the service receives.
    ''' </summary>
    Public Function HansetTariffInMetrix(ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HansetTariffInMetrix
        Return MyBase.Channel.HansetTariffInMetrix(iNetworkID, iServiceProviderID, iHandsetID, iTariffID, strDealerCode)
    End Function
    
    Public Function HansetTariffInMetrixAsync(ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HansetTariffInMetrixAsync
        Return MyBase.Channel.HansetTariffInMetrixAsync(iNetworkID, iServiceProviderID, iHandsetID, iTariffID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The handset and tariff ID lists are each sent as a single String, and this method neither
    ''' builds nor checks their format. Inside the method the name DateTime refers to the Date
    ''' parameter, not the system type.
    ''' </summary>
    Public Function HandsetTariffCombinationDetails(ByVal HandsetIDList As String, ByVal TariffIDList As String, ByVal bFuture As Boolean, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCombinationDetails
        Return MyBase.Channel.HandsetTariffCombinationDetails(HandsetIDList, TariffIDList, bFuture, SupplierID, CountryID, DateTime, strDealerCode)
    End Function
    
    Public Function HandsetTariffCombinationDetailsAsync(ByVal HandsetIDList As String, ByVal TariffIDList As String, ByVal bFuture As Boolean, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCombinationDetailsAsync
        Return MyBase.Channel.HandsetTariffCombinationDetailsAsync(HandsetIDList, TariffIDList, bFuture, SupplierID, CountryID, DateTime, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends bFuture and bLatest as two separate flags alongside a date. The method neither
    ''' reconciles nor validates them, and the cash-back and commission methods below take the same
    ''' shape.
    ''' </summary>
    Public Function HandsetTariffPriceDetails(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceDetails
        Return MyBase.Channel.HandsetTariffPriceDetails(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode)
    End Function
    
    Public Function HandsetTariffPriceDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceDetailsAsync
        Return MyBase.Channel.HandsetTariffPriceDetailsAsync(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same argument list and order as the price details call above; only the contract operation,
    ''' and therefore the content of the returned DataSet, differs.
    ''' </summary>
    Public Function HandsetTariffCashBackDetails(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCashBackDetails
        Return MyBase.Channel.HandsetTariffCashBackDetails(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode)
    End Function
    
    Public Function HandsetTariffCashBackDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCashBackDetailsAsync
        Return MyBase.Channel.HandsetTariffCashBackDetailsAsync(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds SupplierID after CountryID compared with the price and cash-back detail calls. Code
    ''' that builds these three calls from shared values must place the extra argument there.
    ''' </summary>
    Public Function HandsetTariffCommissionDetails(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCommissionDetails
        Return MyBase.Channel.HandsetTariffCommissionDetails(bFuture, HandsetID, TariffID, CountryID, SupplierID, bLatest, DateTime, strDealerCode)
    End Function
    
    Public Function HandsetTariffCommissionDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffCommissionDetailsAsync
        Return MyBase.Channel.HandsetTariffCommissionDetailsAsync(bFuture, HandsetID, TariffID, CountryID, SupplierID, bLatest, DateTime, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards a handset ID and country ID with the dealer code and returns the service's DataSet.
    ''' </summary>
    Public Function HandsetCostDetails(ByVal HandsetID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetCostDetails
        Return MyBase.Channel.HandsetCostDetails(HandsetID, CountryID, strDealerCode)
    End Function
    
    Public Function HandsetCostDetailsAsync(ByVal HandsetID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetCostDetailsAsync
        Return MyBase.Channel.HandsetCostDetailsAsync(HandsetID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends three DataSets in one call, for price, commission and cost price, in that order, and
    ''' returns one DataSet from the service. All three travel in the same request message, so the
    ''' call succeeds or fails as a whole from the client's side.
    ''' </summary>
    Public Function HandsetTariffSave(ByVal DSPrice As System.Data.DataSet, ByVal DSCommission As System.Data.DataSet, ByVal DSCostPrice As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffSave
        Return MyBase.Channel.HandsetTariffSave(DSPrice, DSCommission, DSCostPrice, strDealerCode)
    End Function
    
    Public Function HandsetTariffSaveAsync(ByVal DSPrice As System.Data.DataSet, ByVal DSCommission As System.Data.DataSet, ByVal DSCostPrice As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffSaveAsync
        Return MyBase.Channel.HandsetTariffSaveAsync(DSPrice, DSCommission, DSCostPrice, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a product code and product ID for the service to check and returns its answer as a
    ''' DataSet rather than a Boolean, so the caller must inspect the returned tables for the
    ''' outcome.
    ''' </summary>
    Public Function ProductCodeValidation(ByVal ProductCode As String, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCodeValidation
        Return MyBase.Channel.ProductCodeValidation(ProductCode, ProductID, strDealerCode)
    End Function
    
    Public Function ProductCodeValidationAsync(ByVal ProductCode As String, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCodeValidationAsync
        Return MyBase.Channel.ProductCodeValidationAsync(ProductCode, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of product rows and returns only a Boolean; the service sends no updated
    ''' data back through this method.
    ''' </summary>
    Public Function ProductActiveUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductActiveUpdate
        Return MyBase.Channel.ProductActiveUpdate(ds, strDealerCode)
    End Function
    
    Public Function ProductActiveUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductActiveUpdateAsync
        Return MyBase.Channel.ProductActiveUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Works like the code validation above, but sends a product name instead of a code and returns
    ''' the service's DataSet.
    ''' </summary>
    Public Function ProductNameValidation(ByVal ProductName As String, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductNameValidation
        Return MyBase.Channel.ProductNameValidation(ProductName, ProductID, strDealerCode)
    End Function
    
    Public Function ProductNameValidationAsync(ByVal ProductName As String, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductNameValidationAsync
        Return MyBase.Channel.ProductNameValidationAsync(ProductName, ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The bActive parameter is an Integer here, while the related searches below take a Boolean
    ''' IsActive. With Option Strict On, passing a Boolean to it without an explicit conversion does
    ''' not compile.
    ''' </summary>
    Public Function ProductSearch(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearch
        Return MyBase.Channel.ProductSearch(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, strDealerCode)
    End Function
    
    Public Function ProductSearchAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchAsync
        Return MyBase.Channel.ProductSearchAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten arguments are forwarded by position. The tangible-only variant further down adds
    ''' bOnlyTangible just before the dealer code and goes through a request message instead.
    ''' </summary>
    Public Function ProductSearchForProductSetup(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchForProductSetup
        Return MyBase.Channel.ProductSearchForProductSetup(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, strDealerCode)
    End Function
    
    Public Function ProductSearchForProductSetupAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchForProductSetupAsync
        Return MyBase.Channel.ProductSearchForProductSetupAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Extends the product setup search with bOnlyTangible, bOnlyTrackable and ProductTypeID before
    ''' the dealer code. Every argument reaches the service as given, and filtering happens only on
    ''' the service side.
    ''' </summary>
    Public Function ProductSearchForRepairProducts(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal bOnlyTrackable As Boolean, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchForRepairProducts
        Return MyBase.Channel.ProductSearchForRepairProducts(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, bOnlyTrackable, ProductTypeID, strDealerCode)
    End Function
    
    Public Function ProductSearchForRepairProductsAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal bOnlyTrackable As Boolean, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchForRepairProductsAsync
        Return MyBase.Channel.ProductSearchForRepairProductsAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, bOnlyTrackable, ProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards sixteen arguments, a date range plus many filters, as one positional list. Several
    ''' adjacent Integers share a type, so the compiler cannot catch an argument in the wrong place.
    ''' The reply is a single DataSet.
    ''' </summary>
    Public Function GPAnalysisByRepairOrder(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal costCenter As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GPAnalysisByRepairOrder
        Return MyBase.Channel.GPAnalysisByRepairOrder(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, costCenter, strDealerCode)
    End Function
    
    Public Function GPAnalysisByRepairOrderAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal costCenter As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GPAnalysisByRepairOrderAsync
        Return MyBase.Channel.GPAnalysisByRepairOrderAsync(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, costCenter, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden member implementing the synchronising search contract operation with its own request
    ''' type. The similarly named ProductSynchronisingSearch1 at the end of the class is a separate
    ''' operation that uses different message types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSynchronisingSearch(ByVal request As EmailReaderService.ws.ProductSynchronisingSearch01) As EmailReaderService.ws.ProductSynchronisingSearch011 Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSearch
        Return MyBase.Channel.ProductSynchronisingSearch(request)
    End Function
    
    ''' <summary>
    ''' Flat overload that packs eleven values, including a second dealer code named
    ''' SearchingDealerCode, into the request, and returns the DataSet result from the reply.
    ''' SearchingDealerCode and strDealerCode go into separate fields and are never merged.
    ''' </summary>
    Public Function ProductSynchronisingSearch(ByVal sNameORProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal iDeptID As Integer, ByVal iCatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductSynchronisingSearch01 = New EmailReaderService.ws.ProductSynchronisingSearch01()
        inValue.sNameORProductCode = sNameORProductCode
        inValue.sSupplierIDList = sSupplierIDList
        inValue.iProductClassID = iProductClassID
        inValue.iProductTypeID = iProductTypeID
        inValue.iManufacturerID = iManufacturerID
        inValue.bActiveOnly = bActiveOnly
        inValue.ModifiedDate = ModifiedDate
        inValue.SearchingDealerCode = SearchingDealerCode
        inValue.iDeptID = iDeptID
        inValue.iCatID = iCatID
        inValue.strDealerCode = strDealerCode
        ' The interface cast sends the message through the hidden request overload, so the flat
        ' and message forms share one path to the channel.
        Dim retVal As EmailReaderService.ws.ProductSynchronisingSearch011 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSynchronisingSearch(inValue)
        ' The DataSet is read from the ProductSynchronisingSearch01Result property of the response
        ' object and returned as is.
        Return retVal.ProductSynchronisingSearch01Result
    End Function
    
    ''' <summary>
    ''' Task form of the hidden synchronising search; it returns the channel's Task of the response
    ''' message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSynchronisingSearchAsync(ByVal request As EmailReaderService.ws.ProductSynchronisingSearch01) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSynchronisingSearch011) Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSearchAsync
        Return MyBase.Channel.ProductSynchronisingSearchAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking overload, but returns a Task of the response message
    ''' rather than of the DataSet, so the caller reads ProductSynchronisingSearch01Result after
    ''' awaiting.
    ''' </summary>
    Public Function ProductSynchronisingSearchAsync(ByVal sNameORProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal iDeptID As Integer, ByVal iCatID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSynchronisingSearch011)
        Dim inValue As EmailReaderService.ws.ProductSynchronisingSearch01 = New EmailReaderService.ws.ProductSynchronisingSearch01()
        inValue.sNameORProductCode = sNameORProductCode
        inValue.sSupplierIDList = sSupplierIDList
        inValue.iProductClassID = iProductClassID
        inValue.iProductTypeID = iProductTypeID
        inValue.iManufacturerID = iManufacturerID
        inValue.bActiveOnly = bActiveOnly
        inValue.ModifiedDate = ModifiedDate
        inValue.SearchingDealerCode = SearchingDealerCode
        inValue.iDeptID = iDeptID
        inValue.iCatID = iCatID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSynchronisingSearchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden implementation of the tangible-only product setup search, exposed on the contract as
    ''' ProductSearchForProductSetup1 and taking its own request message type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchForProductSetup1(ByVal request As EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly) As EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly1 Implements EmailReaderService.ws.wsMainSoap.ProductSearchForProductSetup1
        Return MyBase.Channel.ProductSearchForProductSetup1(request)
    End Function
    
    ''' <summary>
    ''' Has the same parameters as ProductSearchForProductSetup plus bOnlyTangible, but reaches the
    ''' service as a request message and unwraps the DataSet from the reply.
    ''' </summary>
    Public Function ProductSearchForProductSetup1(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly = New EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly()
        inValue.SearchString = SearchString
        inValue.SupplierID = SupplierID
        inValue.AccountCode = AccountCode
        inValue.IsActive = IsActive
        inValue.ProductCategoryID = ProductCategoryID
        inValue.DepartmentID = DepartmentID
        inValue.ManufactureID = ManufactureID
        inValue.bShowAll = bShowAll
        inValue.SiteID = SiteID
        inValue.bOnlyTangible = bOnlyTangible
        inValue.strDealerCode = strDealerCode
        ' Interface dispatch routes the filled request to the hidden overload above, and the
        ' result is taken from the ProductSearchForProductSetupTangibleOnlyResult property.
        Dim retVal As EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly1 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchForProductSetup1(inValue)
        Return retVal.ProductSearchForProductSetupTangibleOnlyResult
    End Function
    
    ''' <summary>
    ''' Task counterpart of the hidden tangible-only search, returning the response message
    ''' unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSearchForProductSetup1Async(ByVal request As EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly1) Implements EmailReaderService.ws.wsMainSoap.ProductSearchForProductSetup1Async
        Return MyBase.Channel.ProductSearchForProductSetup1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response message rather than of the DataSet, so callers unwrap
    ''' ProductSearchForProductSetupTangibleOnlyResult after awaiting.
    ''' </summary>
    Public Function ProductSearchForProductSetup1Async(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly1)
        Dim inValue As EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly = New EmailReaderService.ws.ProductSearchForProductSetupTangibleOnly()
        inValue.SearchString = SearchString
        inValue.SupplierID = SupplierID
        inValue.AccountCode = AccountCode
        inValue.IsActive = IsActive
        inValue.ProductCategoryID = ProductCategoryID
        inValue.DepartmentID = DepartmentID
        inValue.ManufactureID = ManufactureID
        inValue.bShowAll = bShowAll
        inValue.SiteID = SiteID
        inValue.bOnlyTangible = bOnlyTangible
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductSearchForProductSetup1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Like the tangible-only setup search, but it has no bShowAll flag and adds a String of sale
    ''' order IDs before the dealer code. That string is sent exactly as given.
    ''' </summary>
    Public Function ProductSearchForSaleOrderPO(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strSaleOrderIDs As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchForSaleOrderPO
        Return MyBase.Channel.ProductSearchForSaleOrderPO(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, SiteID, bOnlyTangible, strSaleOrderIDs, strDealerCode)
    End Function
    
    Public Function ProductSearchForSaleOrderPOAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strSaleOrderIDs As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchForSaleOrderPOAsync
        Return MyBase.Channel.ProductSearchForSaleOrderPOAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, SiteID, bOnlyTangible, strSaleOrderIDs, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes an export file type ID and returns the service's column list for it as a DataSet.
    ''' </summary>
    Public Function ExportFileColumnList(ByVal ExportFileTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExportFileColumnList
        Return MyBase.Channel.ExportFileColumnList(ExportFileTypeID, strDealerCode)
    End Function
    
    Public Function ExportFileColumnListAsync(ByVal ExportFileTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExportFileColumnListAsync
        Return MyBase.Channel.ExportFileColumnListAsync(ExportFileTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the message-level form of this second synchronising search is implemented here: callers
    ''' must fill a ProductSynchronisingSearchRequest themselves and read the result from the
    ''' returned ProductSynchronisingSearchResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductSynchronisingSearch1(ByVal request As EmailReaderService.ws.ProductSynchronisingSearchRequest) As EmailReaderService.ws.ProductSynchronisingSearchResponse Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSearch1
        Return MyBase.Channel.ProductSynchronisingSearch1(request)
    End Function
End Class
