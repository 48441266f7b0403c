' Exposes the remote operations of the wsMainSoap contract, named for sale orders, handset and
' tariff matrices and commission lookups, as ordinary VB methods that all go through the channel
' held by System.ServiceModel.ClientBase. Every operation comes in a blocking form and a
' Task-returning Async form. The DataSet and Boolean operations pass their arguments straight to
' MyBase.Channel. Operations that answer with a byte array travel as request and response wrapper
' objects: a public convenience overload copies its loose arguments into a new request, calls the
' wrapper-taking overload through the wsMainSoap interface, and in the blocking form pulls the one
' result field out of the response. The only state involved is the channel inherited from
' ClientBase, so its open, faulted and closed lifecycle governs every method here, and no method
' in this class checks, retries or reshapes a call.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' The Task(Of Boolean) comes straight from the channel, so a communication or fault exception
    ''' is carried by the task and raised when the caller awaits it, not at this line.
    ''' </summary>
    Public Function CorrectSaleOrderStatusAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CorrectSaleOrderStatusAsync
        Return MyBase.Channel.CorrectSaleOrderStatusAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The DataSet is whatever the channel deserializes from the reply, and this method neither
    ''' filters nor validates it before returning it.
    ''' </summary>
    Public Function SaleMatrixInitialDataList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleMatrixInitialDataList
        Return MyBase.Channel.SaleMatrixInitialDataList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Runs the same operation as SaleMatrixInitialDataList but returns at once with a Task, so the
    ''' calling thread is not held while the reply arrives.
    ''' </summary>
    Public Function SaleMatrixInitialDataListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleMatrixInitialDataListAsync
        Return MyBase.Channel.SaleMatrixInitialDataListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' SiteID goes ahead of strDealerCode because the interface method takes its arguments
    ''' positionally, and the forwarding call must keep that order.
    ''' </summary>
    Public Function SaleDealMatrixInitialDataList(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleDealMatrixInitialDataList
        Return MyBase.Channel.SaleDealMatrixInitialDataList(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same arguments as SaleDealMatrixInitialDataList, so moving a caller between the
    ''' two changes only how it waits for the DataSet.
    ''' </summary>
    Public Function SaleDealMatrixInitialDataListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleDealMatrixInitialDataListAsync
        Return MyBase.Channel.SaleDealMatrixInitialDataListAsync(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends twelve arguments to the channel in one call and gets back a DataSet. The two trailing
    ''' Booleans sit side by side, so swapping them at a call site still compiles but changes which
    ''' flag the service receives.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixList
        Return MyBase.Channel.SaleHandsetTariffMatrixList(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction)
    End Function
    
    ''' <summary>
    ''' Takes the same twelve arguments in the same order as the blocking list call and hands back
    ''' the channel's Task(Of DataSet) without awaiting it.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixListAsync
        Return MyBase.Channel.SaleHandsetTariffMatrixListAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction)
    End Function
    
    ''' <summary>
    ''' This wrapper-taking form is the member that satisfies the interface, and the flattened
    ''' overload below ends up here. It is marked EditorBrowsable Advanced, so IntelliSense normally
    ''' hides it and points callers to the twelve-argument overload instead.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleHandsetTariffMatrixByteList(ByVal request As EmailReaderService.ws.SaleHandsetTariffMatrixByteListRequest) As EmailReaderService.ws.SaleHandsetTariffMatrixByteListResponse Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixByteList
        ' Forwards the request object as given; this member neither fills nor checks any of its
        ' fields.
        Return MyBase.Channel.SaleHandsetTariffMatrixByteList(request)
    End Function
    
    ''' <summary>
    ''' This overload is not part of the interface. It builds the request, sends it and unwraps the
    ''' byte array, so callers never touch the wrapper types.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixByteList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean) As Byte()
        ' Builds a new request object on every call, so no request state carries over between
        ' calls through this class.
        Dim inValue As EmailReaderService.ws.SaleHandsetTariffMatrixByteListRequest = New EmailReaderService.ws.SaleHandsetTariffMatrixByteListRequest()
        ' Copies each argument into the request field of the same name. A field not copied here
        ' would not carry the caller's value to the service.
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        inValue.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
        ' Calling through the wsMainSoap interface reaches the Implements member above, which
        ' forwards to MyBase.Channel. This gives the loose-argument and wrapper overloads a single
        ' path to the service.
        Dim retVal As EmailReaderService.ws.SaleHandsetTariffMatrixByteListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleHandsetTariffMatrixByteList(inValue)
        ' Returns only the result field and drops anything else in the response object. If that
        ' field is Nothing, the caller receives Nothing rather than an empty array.
        Return retVal.SaleHandsetTariffMatrixByteListResult
    End Function
    
    ''' <summary>
    ''' Async wrapper member that implements the interface method. The Task it returns yields the
    ''' whole response wrapper, not the bytes inside it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleHandsetTariffMatrixByteListAsync(ByVal request As EmailReaderService.ws.SaleHandsetTariffMatrixByteListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleHandsetTariffMatrixByteListResponse) Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixByteListAsync
        ' Returns the channel's task as is; nothing is awaited here.
        Return MyBase.Channel.SaleHandsetTariffMatrixByteListAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this returns a Task of the response wrapper rather than
    ''' Byte(), so an awaiting caller still has to read SaleHandsetTariffMatrixByteListResult from
    ''' the response.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixByteListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleHandsetTariffMatrixByteListResponse)
        ' Builds its own request with the same field list as the blocking overload. A change to
        ' one field list needs the same change in the other, or the async path would send
        ' different values.
        Dim inValue As EmailReaderService.ws.SaleHandsetTariffMatrixByteListRequest = New EmailReaderService.ws.SaleHandsetTariffMatrixByteListRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        inValue.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
        ' Returns the task from the interface member without awaiting it, so any exception
        ' surfaces at the caller's await.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleHandsetTariffMatrixByteListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This wrapper member for the pivot list is the only one of the two blocking pivot overloads
    ''' that implements the interface method. The blocking flattened overload below reaches the
    ''' service through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HandsetTariffMatrixListForPivot(ByVal request As EmailReaderService.ws.HandsetTariffMatrixListForPivotRequest) As EmailReaderService.ws.HandsetTariffMatrixListForPivotResponse Implements EmailReaderService.ws.wsMainSoap.HandsetTariffMatrixListForPivot
        ' Forwards the pivot request to the channel as given.
        Return MyBase.Channel.HandsetTariffMatrixListForPivot(request)
    End Function
    
    ''' <summary>
    ''' Takes fifteen arguments: the twelve of the byte-list call in the same order, plus
    ''' bIsInMatrix, bIsInHandsetTariffRestriction and EmployeeID. They are copied onto a request,
    ''' and the answer is a byte array.
    ''' </summary>
    Public Function HandsetTariffMatrixListForPivot(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal bIsInMatrix As Boolean, ByVal bIsInHandsetTariffRestriction As Boolean, ByVal EmployeeID As Integer) As Byte()
        Dim inValue As EmailReaderService.ws.HandsetTariffMatrixListForPivotRequest = New EmailReaderService.ws.HandsetTariffMatrixListForPivotRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        inValue.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
        ' The pivot request adds only these three fields over the byte-list request, and they must
        ' be set here to reach the service with the caller's values.
        inValue.bIsInMatrix = bIsInMatrix
        inValue.bIsInHandsetTariffRestriction = bIsInHandsetTariffRestriction
        inValue.EmployeeID = EmployeeID
        ' Dispatching through the interface lands on HandsetTariffMatrixListForPivot(request)
        ' above and from there on the channel.
        Dim retVal As EmailReaderService.ws.HandsetTariffMatrixListForPivotResponse = CType(Me,EmailReaderService.ws.wsMainSoap).HandsetTariffMatrixListForPivot(inValue)
        ' Returns the HandsetTariffMatrixListForPivotResult byte array from the response, and
        ' passes Nothing through unchanged.
        Return retVal.HandsetTariffMatrixListForPivotResult
    End Function
    
    ''' <summary>
    ''' Async pivot member that implements the interface. Like its blocking partner it is hidden
    ''' from normal IntelliSense, and its Task wraps the response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function HandsetTariffMatrixListForPivotAsync(ByVal request As EmailReaderService.ws.HandsetTariffMatrixListForPivotRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.HandsetTariffMatrixListForPivotResponse) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffMatrixListForPivotAsync
        ' Hands the pivot request to the channel's async member and returns that task unchanged.
        Return MyBase.Channel.HandsetTariffMatrixListForPivotAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response wrapper, so after awaiting, the caller must read
    ''' HandsetTariffMatrixListForPivotResult to get the bytes.
    ''' </summary>
    Public Function HandsetTariffMatrixListForPivotAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal bIsInMatrix As Boolean, ByVal bIsInHandsetTariffRestriction As Boolean, ByVal EmployeeID As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.ws.HandsetTariffMatrixListForPivotResponse)
        ' This request is built separately from the blocking pivot overload, so its fifteen
        ' assignments must be kept in step with that one.
        Dim inValue As EmailReaderService.ws.HandsetTariffMatrixListForPivotRequest = New EmailReaderService.ws.HandsetTariffMatrixListForPivotRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        inValue.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
        inValue.bIsInMatrix = bIsInMatrix
        inValue.bIsInHandsetTariffRestriction = bIsInHandsetTariffRestriction
        inValue.EmployeeID = EmployeeID
        ' Goes through the interface to the async wrapper member above and returns its task
        ' without awaiting.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).HandsetTariffMatrixListForPivotAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends eight identifying arguments with no display or commission flags. The Boolean reply is
    ''' passed back as received, and this class gives False no special meaning.
    ''' </summary>
    Public Function Regeneratecombinations(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.Regeneratecombinations
        Return MyBase.Channel.Regeneratecombinations(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task(Of Boolean) for the same eight arguments as
    ''' Regeneratecombinations.
    ''' </summary>
    Public Function RegeneratecombinationsAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.RegeneratecombinationsAsync
        Return MyBase.Channel.RegeneratecombinationsAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Wrapper member for the supplier-filtered byte list. Advanced browsability hides it, so
    ''' callers normally use the twelve-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleHandsetTariffMatrixByteListWithSupplier(ByVal request As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierRequest) As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierResponse Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixByteListWithSupplier
        ' Forwards the supplier request to the channel unchanged.
        Return MyBase.Channel.SaleHandsetTariffMatrixByteListWithSupplier(request)
    End Function
    
    ''' <summary>
    ''' The argument list differs from the plain byte-list overload: SupplierID comes between
    ''' strDealerCode and bAllowNonSaleStaffCommission, and bOverrideHansetTariffRestriction is
    ''' absent. Positional calls therefore cannot be moved between the two unchanged.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixByteListWithSupplier(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal SupplierID As Integer, ByVal bAllowNonSaleStaffCommission As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierRequest = New EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        ' SupplierID gets its own request field. No tariff-restriction override field is assigned
        ' on this request.
        inValue.SupplierID = SupplierID
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        ' Goes through the interface to the supplier wrapper member and from there to the channel.
        Dim retVal As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleHandsetTariffMatrixByteListWithSupplier(inValue)
        ' Returns SaleHandsetTariffMatrixByteListWithSupplierResult as received, including
        ' Nothing.
        Return retVal.SaleHandsetTariffMatrixByteListWithSupplierResult
    End Function
    
    ''' <summary>
    ''' Async supplier wrapper member; it returns the channel's Task of the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleHandsetTariffMatrixByteListWithSupplierAsync(ByVal request As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierResponse) Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffMatrixByteListWithSupplierAsync
        Return MyBase.Channel.SaleHandsetTariffMatrixByteListWithSupplierAsync(request)
    End Function
    
    ''' <summary>
    ''' The Task yields the response wrapper, so the bytes are read from
    ''' SaleHandsetTariffMatrixByteListWithSupplierResult after awaiting.
    ''' </summary>
    Public Function SaleHandsetTariffMatrixByteListWithSupplierAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal SupplierID As Integer, ByVal bAllowNonSaleStaffCommission As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierResponse)
        ' Builds a fresh request with the same twelve assignments as the blocking supplier
        ' overload, and must stay in step with it.
        Dim inValue As EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierRequest = New EmailReaderService.ws.SaleHandsetTariffMatrixByteListWithSupplierRequest()
        inValue.CountryID = CountryID
        inValue.SiteID = SiteID
        inValue.NetworkID = NetworkID
        inValue.ServiceProviderID = ServiceProviderID
        inValue.ConnectionTypeID = ConnectionTypeID
        inValue.BusinessTypeID = BusinessTypeID
        inValue.ManufactureID = ManufactureID
        inValue.bDisplayGP = bDisplayGP
        inValue.sCurrencySymbol = sCurrencySymbol
        inValue.strDealerCode = strDealerCode
        inValue.SupplierID = SupplierID
        inValue.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleHandsetTariffMatrixByteListWithSupplierAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards five arguments directly. iSupplierID is sent as given, zero included, with no local
    ''' check.
    ''' </summary>
    Public Function HandsetTariffPriceCommissionCashBackList(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceCommissionCashBackList
        Return MyBase.Channel.HandsetTariffPriceCommissionCashBackList(SiteID, iHandsetID, iTariffID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task(Of DataSet) for the same five arguments, without awaiting.
    ''' </summary>
    Public Function HandsetTariffPriceCommissionCashBackListAsync(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceCommissionCashBackListAsync
        Return MyBase.Channel.HandsetTariffPriceCommissionCashBackListAsync(SiteID, iHandsetID, iTariffID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This retail variant adds iItemSupplierID and bIsContract before strDealerCode. The class
    ''' treats the two supplier IDs alike and simply forwards both.
    ''' </summary>
    Public Function HandsetTariffPriceCommissionCashBackListRetail(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal iItemSupplierID As Integer, ByVal bIsContract As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceCommissionCashBackListRetail
        Return MyBase.Channel.HandsetTariffPriceCommissionCashBackListRetail(SiteID, iHandsetID, iTariffID, iSupplierID, iItemSupplierID, bIsContract, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same seven arguments in the same order as the blocking retail call and returns the
    ''' channel's task.
    ''' </summary>
    Public Function HandsetTariffPriceCommissionCashBackListRetailAsync(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal iItemSupplierID As Integer, ByVal bIsContract As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HandsetTariffPriceCommissionCashBackListRetailAsync
        Return MyBase.Channel.HandsetTariffPriceCommissionCashBackListRetailAsync(SiteID, iHandsetID, iTariffID, iSupplierID, iItemSupplierID, bIsContract, strDealerCode)
    End Function
    
    ''' <summary>
    ''' NetworkID comes first here, unlike the handset-price calls that start with SiteID, so
    ''' argument order follows each contract method rather than a shared convention.
    ''' </summary>
    Public Function SaleHandsetTariffServiceProviderList(ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffServiceProviderList
        Return MyBase.Channel.SaleHandsetTariffServiceProviderList(NetworkID, HandsetID, TariffID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the same five arguments in NetworkID-first order.
    ''' </summary>
    Public Function SaleHandsetTariffServiceProviderListAsync(ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleHandsetTariffServiceProviderListAsync
        Return MyBase.Channel.SaleHandsetTariffServiceProviderListAsync(NetworkID, HandsetID, TariffID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards CustomerOrderReferenece as given, along with SaleOrderID and CustomerID. The
    ''' DataSet reply is returned without inspection, so any availability result is read by the
    ''' caller from its contents.
    ''' </summary>
    Public Function CheckSaleOrderAvailability(ByVal SaleOrderID As Integer, ByVal CustomerOrderReferenece As String, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CheckSaleOrderAvailability
        Return MyBase.Channel.CheckSaleOrderAvailability(SaleOrderID, CustomerOrderReferenece, CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task(Of DataSet) for the availability check without awaiting it.
    ''' </summary>
    Public Function CheckSaleOrderAvailabilityAsync(ByVal SaleOrderID As Integer, ByVal CustomerOrderReferenece As String, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CheckSaleOrderAvailabilityAsync
        Return MyBase.Channel.CheckSaleOrderAvailabilityAsync(SaleOrderID, CustomerOrderReferenece, CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards twelve search criteria in one call. dtStartDate and dtEndDate are value-type Dates,
    ''' so a caller passing Nothing sends the default Date value rather than an absent bound.
    ''' </summary>
    Public Function SaleOrderSearch(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearch
        Return MyBase.Channel.SaleOrderSearch(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the same twelve criteria as SaleOrderSearch.
    ''' </summary>
    Public Function SaleOrderSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchAsync
        Return MyBase.Channel.SaleOrderSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Narrower search using three reference strings plus the dealer code. None of the strings is
    ''' checked before the channel call.
    ''' </summary>
    Public Function SaleOrderSearchAlt(ByVal sSaleOrderRef As String, ByVal sSupplierOrderNo As String, ByVal sProductCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchAlt
        Return MyBase.Channel.SaleOrderSearchAlt(sSaleOrderRef, sSupplierOrderNo, sProductCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the four-argument search without awaiting.
    ''' </summary>
    Public Function SaleOrderSearchAltAsync(ByVal sSaleOrderRef As String, ByVal sSupplierOrderNo As String, ByVal sProductCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchAltAsync
        Return MyBase.Channel.SaleOrderSearchAltAsync(sSaleOrderRef, sSupplierOrderNo, sProductCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Uses the same criteria as SaleOrderSearch, with iChannelID inserted just before
    ''' strDealerCode, thirteen arguments in all.
    ''' </summary>
    Public Function SaleOrderSearchRetail(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchRetail
        Return MyBase.Channel.SaleOrderSearchRetail(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the thirteen retail criteria.
    ''' </summary>
    Public Function SaleOrderSearchRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchRetailAsync
        Return MyBase.Channel.SaleOrderSearchRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The manager search takes its dealer code as DealerCode rather than strDealerCode, and it is
    ''' placed last.
    ''' </summary>
    Public Function SaleOrderSearchForManager(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManager
        Return MyBase.Channel.SaleOrderSearchForManager(iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task(Of DataSet) for the same five manager-search arguments.
    ''' </summary>
    Public Function SaleOrderSearchForManagerAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerAsync
        Return MyBase.Channel.SaleOrderSearchForManagerAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Wrapper member for the manager reject list, hidden from normal IntelliSense in favour of the
    ''' five-argument overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReturnRejectItemsForManager(ByVal request As EmailReaderService.ws.ReturnRejectItemsForManagerRequest) As EmailReaderService.ws.ReturnRejectItemsForManagerResponse Implements EmailReaderService.ws.wsMainSoap.ReturnRejectItemsForManager
        ' Forwards the reject-list request to the channel unchanged.
        Return MyBase.Channel.ReturnRejectItemsForManager(request)
    End Function
    
    ''' <summary>
    ''' Copies five arguments onto a ReturnRejectItemsForManagerRequest and returns the byte array
    ''' taken from the response.
    ''' </summary>
    Public Function ReturnRejectItemsForManager(ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal SaleOrderRef As String, ByVal CustomerDealerName As String) As Byte()
        Dim inValue As EmailReaderService.ws.ReturnRejectItemsForManagerRequest = New EmailReaderService.ws.ReturnRejectItemsForManagerRequest()
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.DealerCode = DealerCode
        inValue.SaleOrderRef = SaleOrderRef
        inValue.CustomerDealerName = CustomerDealerName
        ' The interface call routes to the wrapper member above and from there to the channel.
        Dim retVal As EmailReaderService.ws.ReturnRejectItemsForManagerResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ReturnRejectItemsForManager(inValue)
        ' Returns ReturnRejectItemsForManagerResult as received.
        Return retVal.ReturnRejectItemsForManagerResult
    End Function
    
    ''' <summary>
    ''' Async reject-list wrapper member; its Task yields the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReturnRejectItemsForManagerAsync(ByVal request As EmailReaderService.ws.ReturnRejectItemsForManagerRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ReturnRejectItemsForManagerResponse) Implements EmailReaderService.ws.wsMainSoap.ReturnRejectItemsForManagerAsync
        Return MyBase.Channel.ReturnRejectItemsForManagerAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response wrapper, so after awaiting, the caller reads
    ''' ReturnRejectItemsForManagerResult itself.
    ''' </summary>
    Public Function ReturnRejectItemsForManagerAsync(ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal SaleOrderRef As String, ByVal CustomerDealerName As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ReturnRejectItemsForManagerResponse)
        Dim inValue As EmailReaderService.ws.ReturnRejectItemsForManagerRequest = New EmailReaderService.ws.ReturnRejectItemsForManagerRequest()
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.DealerCode = DealerCode
        inValue.SaleOrderRef = SaleOrderRef
        inValue.CustomerDealerName = CustomerDealerName
        ' Returns the interface member's task without awaiting.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ReturnRejectItemsForManagerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Byte-returning counterpart of SaleOrderSearchForManager, wrapped as a request object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerByte(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerByteRequest) As EmailReaderService.ws.SaleOrderSearchForManagerByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerByte
        Return MyBase.Channel.SaleOrderSearchForManagerByte(request)
    End Function
    
    ''' <summary>
    ''' The five arguments land on request fields with exactly the same names, i prefixes included,
    ''' and the reply is unwrapped to Byte().
    ''' </summary>
    Public Function SaleOrderSearchForManagerByte(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerByteRequest = New EmailReaderService.ws.SaleOrderSearchForManagerByteRequest()
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.DealerCode = DealerCode
        ' Goes through the interface to the wrapper member above.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForManagerByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerByte(inValue)
        ' Returns SaleOrderSearchForManagerByteResult, including Nothing, unchanged.
        Return retVal.SaleOrderSearchForManagerByteResult
    End Function
    
    ''' <summary>
    ''' Async manager byte-search wrapper member; its task yields the response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerByteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerByteAsync
        Return MyBase.Channel.SaleOrderSearchForManagerByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response wrapper, not of Byte().
    ''' </summary>
    Public Function SaleOrderSearchForManagerByteAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerByteRequest = New EmailReaderService.ws.SaleOrderSearchForManagerByteRequest()
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Adds iSaleOrderTypeID, placed before DealerCode, to the five manager-search arguments and
    ''' returns the DataSet as received.
    ''' </summary>
    Public Function SaleOrderSearchForManagerWithType(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerWithType
        Return MyBase.Channel.SaleOrderSearchForManagerWithType(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the six typed-search arguments.
    ''' </summary>
    Public Function SaleOrderSearchForManagerWithTypeAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerWithTypeAsync
        Return MyBase.Channel.SaleOrderSearchForManagerWithTypeAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Wrapper member for the typed manager byte search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerByteWithType(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeRequest) As EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerByteWithType
        Return MyBase.Channel.SaleOrderSearchForManagerByteWithType(request)
    End Function
    
    ''' <summary>
    ''' Copies six arguments onto a request and unwraps the byte-array result.
    ''' </summary>
    Public Function SaleOrderSearchForManagerByteWithType(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeRequest = New EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeRequest()
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        ' iSaleOrderTypeID is the field that separates this request from the untyped manager byte
        ' search.
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        ' Goes through the interface to the typed wrapper member and then to the channel.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerByteWithType(inValue)
        ' Returns SaleOrderSearchForManagerByteWithTypeResult unchanged.
        Return retVal.SaleOrderSearchForManagerByteWithTypeResult
    End Function
    
    ''' <summary>
    ''' Async typed wrapper member; its Task carries the full response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerByteWithTypeAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerByteWithTypeAsync
        Return MyBase.Channel.SaleOrderSearchForManagerByteWithTypeAsync(request)
    End Function
    
    ''' <summary>
    ''' The awaiting caller reads SaleOrderSearchForManagerByteWithTypeResult from the response this
    ''' task yields.
    ''' </summary>
    Public Function SaleOrderSearchForManagerByteWithTypeAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeRequest = New EmailReaderService.ws.SaleOrderSearchForManagerByteWithTypeRequest()
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerByteWithTypeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Takes eight arguments: the six of the typed search plus iWithSaleOrderValue, an Integer
    ''' rather than a Boolean, and sProductCode. The Integer is forwarded unchanged with no range
    ''' check.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImproved(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImproved
        Return MyBase.Channel.SaleOrderSearchForManagerImproved(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the same eight arguments.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImprovedAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImprovedAsync
        Return MyBase.Channel.SaleOrderSearchForManagerImprovedAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode)
    End Function
    
    ''' <summary>
    ''' Wrapper member for the improved manager byte search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImprovedByte(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteRequest) As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImprovedByte
        Return MyBase.Channel.SaleOrderSearchForManagerImprovedByte(request)
    End Function
    
    ''' <summary>
    ''' Copies eight arguments onto a request and returns the unwrapped byte array.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImprovedByte(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteRequest = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteRequest()
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        ' These are the two fields beyond the typed request. Leaving either out would mean the
        ' caller's value never reaches the service.
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        ' Routes through the interface to the improved wrapper member above.
        Dim retVal As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImprovedByte(inValue)
        ' Returns SaleOrderSearchForManagerImprovedByteResult as received.
        Return retVal.SaleOrderSearchForManagerImprovedByteResult
    End Function
    
    ''' <summary>
    ''' Async improved wrapper member; it returns the channel's task of the response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImprovedByteAsync(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImprovedByteAsync
        Return MyBase.Channel.SaleOrderSearchForManagerImprovedByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response wrapper, so after awaiting, the bytes are read from
    ''' SaleOrderSearchForManagerImprovedByteResult.
    ''' </summary>
    Public Function SaleOrderSearchForManagerImprovedByteAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteResponse)
        Dim inValue As EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteRequest = New EmailReaderService.ws.SaleOrderSearchForManagerImprovedByteRequest()
        inValue.iSiteID = iSiteID
        inValue.iOrderStatusID = iOrderStatusID
        inValue.ChannelID = ChannelID
        inValue.EmployeeID = EmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.DealerCode = DealerCode
        inValue.iWithSaleOrderValue = iWithSaleOrderValue
        inValue.sProductCode = sProductCode
        ' Returns the task from the interface member without awaiting.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSearchForManagerImprovedByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Callers use the wrapper types directly: they fill a
    ''' SaleOrderSearchForManagerImprovedWithAddPara themselves and read the reply fields from the
    ''' returned SaleOrderSearchForManagerImprovedWithAddPara1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSearchForManagerImproved1(ByVal request As EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara) As EmailReaderService.ws.SaleOrderSearchForManagerImprovedWithAddPara1 Implements EmailReaderService.ws.wsMainSoap.SaleOrderSearchForManagerImproved1
        ' Forwards under its own interface name, separate from the eight-argument
        ' SaleOrderSearchForManagerImproved, and returns the channel's response object unchanged.
        Return MyBase.Channel.SaleOrderSearchForManagerImproved1(request)
    End Function
    
End Class
