' Forwards typed calls to a SOAP service through the WCF channel that the ClientBase parent holds
' for the wsMainSoap contract, covering analysis reports, shift and petty-cash records, commission
' statements, reconciliation and invoicing. Most operations come in pairs: a blocking member that
' returns the service's DataSet, Boolean, Integer or byte array, and an Async twin that returns a
' Task of the same result. A few operations travel as request and response wrapper objects; for
' those, a public overload takes plain arguments, fills a new request, calls the wrapper form
' through the wsMainSoap interface and unwraps the reply. Every member sends through the same
' MyBase.Channel, and none of them catches errors, retries or checks its arguments, so values and
' failures pass between caller and service unchanged.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Async member that returns the channel's Task without awaiting it, so the DataSet is only
    ''' available once the caller awaits or reads the Task; the eleven arguments go out in the order
    ''' the contract declares.
    ''' </summary>
    Public Function GPTotals_EmployeesWithDetailAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.GPTotals_EmployeesWithDetailAsync
        ' All members share this one channel from ClientBase, so once it faults, every call on
        ' this client instance fails until a new client is created.
        Return MyBase.Channel.GPTotals_EmployeesWithDetailAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Blocking call that holds the thread until the SOAP reply arrives. The fifteen arguments are
    ''' passed by position, so swapping two Integer filters such as intRegionID and intSiteID still
    ''' compiles but asks the service for different data.
    ''' </summary>
    Public Function GPAnalysis(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.GPAnalysis
        ' Zero or negative IDs are not replaced with defaults here; the service receives exactly
        ' what the caller passed.
        Return MyBase.Channel.GPAnalysis(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intAnalysisType, blUseSpPriceAsCost, costCenter, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of GPAnalysis with the identical argument list; when the contract gains a
    ''' parameter, both signatures must change together, because each Implements clause has to match
    ''' its interface member exactly.
    ''' </summary>
    Public Function GPAnalysisAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.GPAnalysisAsync
        ' The Task is handed back as is, with no continuation attached here.
        Return MyBase.Channel.GPAnalysisAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intAnalysisType, blUseSpPriceAsCost, costCenter, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Wrapper form that actually implements the contract's GPAnalysis1, taking a
    ''' GPAnalysisByCustome request and returning a GPAnalysisByCustome1 response. The Advanced
    ''' EditorBrowsable setting hides it from IntelliSense lists that filter advanced members, which
    ''' steers callers toward the plain-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GPAnalysis1(ByVal request As EmailReaderService.ws.GPAnalysisByCustome) As EmailReaderService.ws.GPAnalysisByCustome1 Implements EmailReaderService.ws.wsMainSoap.GPAnalysis1
        ' Nothing in the request is checked here, so the service gets it exactly as the caller
        ' filled it.
        Return MyBase.Channel.GPAnalysis1(request)
    End Function
    
    ''' <summary>
    ''' Plain-argument overload with no Implements clause, so it exists only on the class: code that
    ''' holds the client as wsMainSoap cannot see it and must use the request form. It returns just
    ''' the DataSet carried in the response.
    ''' </summary>
    Public Function GPAnalysis1(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal strDealerCode As String) As System.Data.DataSet
        ' A fresh request object on every call, local to this method, so concurrent calls never
        ' write into each other's fields.
        Dim inValue As EmailReaderService.ws.GPAnalysisByCustome = New EmailReaderService.ws.GPAnalysisByCustome()
        ' Each argument is copied to the request field of the same name; a parameter left out of
        ' this list would stay at its type's default in the request, such as zero for an Integer.
        inValue.dtDateFrom = dtDateFrom
        inValue.dtDateTo = dtDateTo
        inValue.intRegionID = intRegionID
        inValue.intSiteID = intSiteID
        inValue.intAnalysisType = intAnalysisType
        inValue.blUseSpPriceAsCost = blUseSpPriceAsCost
        ' The customer reference and name strings are copied as given, including Nothing.
        inValue.strCustomerRef = strCustomerRef
        inValue.strCustomerName = strCustomerName
        inValue.strDealerCode = strDealerCode
        ' The cast to wsMainSoap sends the call through the interface, which lands on the
        ' request-form GPAnalysis1 above and from there on the channel, so both overloads share
        ' one send path.
        Dim retVal As EmailReaderService.ws.GPAnalysisByCustome1 = CType(Me,EmailReaderService.ws.wsMainSoap).GPAnalysis1(inValue)
        ' Only the DataSet is handed back; the caller never sees the response wrapper.
        Return retVal.GPAnalysisByCustomeResult
    End Function
    
    ''' <summary>
    ''' Async counterpart of the request form, also hidden from ordinary IntelliSense; its Task
    ''' yields the whole GPAnalysisByCustome1 response rather than the DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GPAnalysis1Async(ByVal request As EmailReaderService.ws.GPAnalysisByCustome) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GPAnalysisByCustome1) Implements EmailReaderService.ws.wsMainSoap.GPAnalysis1Async
        ' The channel's Task is returned unchanged, so awaiting it gives the raw response wrapper.
        Return MyBase.Channel.GPAnalysis1Async(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this one does not unwrap: the Task resolves to the response
    ''' wrapper, and the caller reads GPAnalysisByCustomeResult from it after awaiting.
    ''' </summary>
    Public Function GPAnalysis1Async(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GPAnalysisByCustome1)
        ' Builds the same request as the blocking overload, field for field; the two copy lists
        ' must stay identical when the contract gains a parameter.
        Dim inValue As EmailReaderService.ws.GPAnalysisByCustome = New EmailReaderService.ws.GPAnalysisByCustome()
        inValue.dtDateFrom = dtDateFrom
        inValue.dtDateTo = dtDateTo
        inValue.intRegionID = intRegionID
        inValue.intSiteID = intSiteID
        inValue.intAnalysisType = intAnalysisType
        inValue.blUseSpPriceAsCost = blUseSpPriceAsCost
        inValue.strCustomerRef = strCustomerRef
        inValue.strCustomerName = strCustomerName
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface to the request-form GPAnalysis1Async above, sharing its send
        ' path with callers who build the wrapper themselves.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).GPAnalysis1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes customer reference and name strings as filters alongside an employee ID; the strings
    ''' are forwarded as given, including Nothing, and how they are matched is decided by the
    ''' service.
    ''' </summary>
    Public Function GPAnalysisBySaleOrder(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.GPAnalysisBySaleOrder
        ' The ten values go out in the declared order, with intEmployeeID after the two customer
        ' strings, not beside the other IDs.
        Return MyBase.Channel.GPAnalysisBySaleOrder(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of GPAnalysisBySaleOrder with the same ten arguments in the same order; the
    ''' DataSet arrives when the Task completes.
    ''' </summary>
    Public Function GPAnalysisBySaleOrderAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.GPAnalysisBySaleOrderAsync
        Return MyBase.Channel.GPAnalysisBySaleOrderAsync(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Longest argument list here at eighteen values; intNoOfRecords and intGroupType are plain
    ''' Integers with no range check, so a zero or negative count reaches the service unchanged.
    ''' </summary>
    Public Function GPAnalysisByProduct(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intGroupType As Integer, ByVal intNoOfRecords As Integer, ByVal blWithReturns As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strCustomer As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.GPAnalysisByProduct
        ' strCustomer comes second to last, just before the dealer code, so a call that drops or
        ' adds a value shifts every later argument.
        Return MyBase.Channel.GPAnalysisByProduct(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intGroupType, intNoOfRecords, blWithReturns, blUseSpPriceAsCost, costCenter, strCustomer, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of GPAnalysisByProduct; the returned Task has to be awaited or observed,
    ''' otherwise a failed call goes unnoticed by the caller.
    ''' </summary>
    Public Function GPAnalysisByProductAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intGroupType As Integer, ByVal intNoOfRecords As Integer, ByVal blWithReturns As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strCustomer As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.GPAnalysisByProductAsync
        Return MyBase.Channel.GPAnalysisByProductAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intGroupType, intNoOfRecords, blWithReturns, blUseSpPriceAsCost, costCenter, strCustomer, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the first eleven filters of GPAnalysis without the analysis type, cost flag and cost
    ''' centre, then the dealer code, twelve arguments in all.
    ''' </summary>
    Public Function GPAnalysisConnectionComponentElements(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.GPAnalysisConnectionComponentElements
        Return MyBase.Channel.GPAnalysisConnectionComponentElements(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the same twelve values travel in the same order and the DataSet is read from the
    ''' completed Task.
    ''' </summary>
    Public Function GPAnalysisConnectionComponentElementsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.GPAnalysisConnectionComponentElementsAsync
        Return MyBase.Channel.GPAnalysisConnectionComponentElementsAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Parameter names in this class do not travel on the wire; the values are passed by position
    ''' to the channel, whose contract defines the message, so blUseSpPrice here lines up with the
    ''' contract's sixth parameter whatever it is called there.
    ''' </summary>
    Public Function GPAnalysisByCustomerSource(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal blUseSpPrice As Boolean, ByVal intCustomerSourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.GPAnalysisByCustomerSource
        Return MyBase.Channel.GPAnalysisByCustomerSource(dtDateFrom, dtDateTo, intChannelID, intSiteID, intEmployeeID, blUseSpPrice, intCustomerSourceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of GPAnalysisByCustomerSource with the same eight arguments in the same order.
    ''' </summary>
    Public Function GPAnalysisByCustomerSourceAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal blUseSpPrice As Boolean, ByVal intCustomerSourceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.GPAnalysisByCustomerSourceAsync
        Return MyBase.Channel.GPAnalysisByCustomerSourceAsync(dtDateFrom, dtDateTo, intChannelID, intSiteID, intEmployeeID, blUseSpPrice, intCustomerSourceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A site ID and the dealer code are the only inputs; a site ID of zero is sent as zero, since
    ''' nothing here substitutes a default.
    ''' </summary>
    Public Function ChequeToBeBanked(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ChequeToBeBanked
        Return MyBase.Channel.ChequeToBeBanked(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form; nothing is fetched until the channel runs the call, and the DataSet is read from
    ''' the completed Task.
    ''' </summary>
    Public Function ChequeToBeBankedAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ChequeToBeBankedAsync
        Return MyBase.Channel.ChequeToBeBankedAsync(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bDoNotUsePutAway is forwarded untouched between the site ID and dealer code; its effect on
    ''' the result is decided by the service.
    ''' </summary>
    Public Function ShiftToBeBanked(ByVal SiteID As Integer, ByVal bDoNotUsePutAway As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftToBeBanked
        Return MyBase.Channel.ShiftToBeBanked(SiteID, bDoNotUsePutAway, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the same three arguments in the same order.
    ''' </summary>
    Public Function ShiftToBeBankedAsync(ByVal SiteID As Integer, ByVal bDoNotUsePutAway As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftToBeBankedAsync
        Return MyBase.Channel.ShiftToBeBankedAsync(SiteID, bDoNotUsePutAway, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ShiftOpenSelect, ShiftEndSelect and ShiftLastSelect share one four-value shape of shift,
    ''' site, workstation and dealer code, so a call meant for one compiles against the others; the
    ''' member has to be picked by operation, not by signature.
    ''' </summary>
    Public Function ShiftOpenSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftOpenSelect
        Return MyBase.Channel.ShiftOpenSelect(ShiftID, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftOpenSelect; the four IDs are sent as given.
    ''' </summary>
    Public Function ShiftOpenSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftOpenSelectAsync
        Return MyBase.Channel.ShiftOpenSelectAsync(ShiftID, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Plain shift-end lookup; the ShiftEndSelect_Au variant below takes the same values plus a
    ''' cCalritroAuthentication object and travels as a request wrapper instead.
    ''' </summary>
    Public Function ShiftEndSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftEndSelect
        Return MyBase.Channel.ShiftEndSelect(ShiftID, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftEndSelect with the same four arguments.
    ''' </summary>
    Public Function ShiftEndSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftEndSelectAsync
        Return MyBase.Channel.ShiftEndSelectAsync(ShiftID, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Request-wrapper form that implements the contract's ShiftEndSelect_Au, hidden from ordinary
    ''' IntelliSense like the other wrapper forms.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ShiftEndSelect_Au(ByVal request As EmailReaderService.ws.ShiftEndSelect_AuRequest) As EmailReaderService.ws.ShiftEndSelect_AuResponse Implements EmailReaderService.ws.wsMainSoap.ShiftEndSelect_Au
        ' Sends the caller's request as built; the authentication object inside it is not
        ' inspected here.
        Return MyBase.Channel.ShiftEndSelect_Au(request)
    End Function
    
    ''' <summary>
    ''' Plain-argument overload outside the interface: it packs the authentication object and four
    ''' values into a request and returns only the DataSet from the response.
    ''' </summary>
    Public Function ShiftEndSelect_Au(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request per call, local to this method.
        Dim inValue As EmailReaderService.ws.ShiftEndSelect_AuRequest = New EmailReaderService.ws.ShiftEndSelect_AuRequest()
        ' Each parameter goes into the request field of the same name; one left out would stay at
        ' its default in the request.
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ShiftID = ShiftID
        inValue.SiteID = SiteID
        inValue.WorkstationID = WorkstationID
        inValue.strDealerCode = strDealerCode
        ' The interface cast routes this through the wrapper form above, which is where the
        ' synchronous call reaches the channel.
        Dim retVal As EmailReaderService.ws.ShiftEndSelect_AuResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ShiftEndSelect_Au(inValue)
        ' Returns just the DataSet and discards the response wrapper.
        Return retVal.ShiftEndSelect_AuResult
    End Function
    
    ''' <summary>
    ''' Async wrapper form of ShiftEndSelect_Au, hidden from ordinary IntelliSense; its Task yields
    ''' the full response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ShiftEndSelect_AuAsync(ByVal request As EmailReaderService.ws.ShiftEndSelect_AuRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ShiftEndSelect_AuResponse) Implements EmailReaderService.ws.wsMainSoap.ShiftEndSelect_AuAsync
        ' The channel's Task is returned unchanged.
        Return MyBase.Channel.ShiftEndSelect_AuAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response wrapper, not of the DataSet, so callers read
    ''' ShiftEndSelect_AuResult after awaiting.
    ''' </summary>
    Public Function ShiftEndSelect_AuAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ShiftEndSelect_AuResponse)
        ' Same field copying as the blocking overload; both lists must stay in step.
        Dim inValue As EmailReaderService.ws.ShiftEndSelect_AuRequest = New EmailReaderService.ws.ShiftEndSelect_AuRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.ShiftID = ShiftID
        inValue.SiteID = SiteID
        inValue.WorkstationID = WorkstationID
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface to the async request form above.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ShiftEndSelect_AuAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Shares the four-value shape of the open and end lookups, so only the member name decides
    ''' which remote operation runs.
    ''' </summary>
    Public Function ShiftLastSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftLastSelect
        Return MyBase.Channel.ShiftLastSelect(ShiftID, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftLastSelect with the same four arguments.
    ''' </summary>
    Public Function ShiftLastSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftLastSelectAsync
        Return MyBase.Channel.ShiftLastSelectAsync(ShiftID, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a single Integer ID rather than a DataSet, with bNotClosed passed through for the
    ''' service to apply. Integer is a value type, so the result is never Nothing; which number
    ''' comes back when no shift matches is decided remotely.
    ''' </summary>
    Public Function ShiftLastestIDSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal bNotClosed As Boolean, ByVal strDealerCode As String) As Integer Implements wsMainSoap.ShiftLastestIDSelect
        Return MyBase.Channel.ShiftLastestIDSelect(ShiftID, SiteID, WorkstationID, bNotClosed, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Integer) counterpart; the ID is only usable after the Task completes.
    ''' </summary>
    Public Function ShiftLastestIDSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal bNotClosed As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements wsMainSoap.ShiftLastestIDSelectAsync
        Return MyBase.Channel.ShiftLastestIDSelectAsync(ShiftID, SiteID, WorkstationID, bNotClosed, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes and returns the DataSet the service replies with; nothing here
    ''' merges the reply back into dsChanges, so callers that need the service's result must use the
    ''' returned object.
    ''' </summary>
    Public Function ShiftOpenUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftOpenUpdate
        Return MyBase.Channel.ShiftOpenUpdate(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the same change-set call; the reply DataSet comes from the completed Task.
    ''' </summary>
    Public Function ShiftOpenUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftOpenUpdateAsync
        Return MyBase.Channel.ShiftOpenUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same change-set pattern as ShiftOpenUpdate: dsChanges goes out, a reply DataSet comes back,
    ''' and no merge happens on this side.
    ''' </summary>
    Public Function ShiftEndUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftEndUpdate
        Return MyBase.Channel.ShiftEndUpdate(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftEndUpdate with the same two arguments.
    ''' </summary>
    Public Function ShiftEndUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftEndUpdateAsync
        Return MyBase.Channel.ShiftEndUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Both dates are always sent, because a Date argument cannot be left out; how the service
    ''' combines them with blFilterByDate is decided remotely.
    ''' </summary>
    Public Function ShiftReportSelect(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftReportSelect
        Return MyBase.Channel.ShiftReportSelect(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftReportSelect; the eight values go out in the same order.
    ''' </summary>
    Public Function ShiftReportSelectAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftReportSelectAsync
        Return MyBase.Channel.ShiftReportSelectAsync(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two independent date ranges, each with its own flag; the four Dates come first in the order
    ''' start-from, start-to, close-from, close-to, and the two flags follow in the same
    ''' start-then-close order.
    ''' </summary>
    Public Function ShiftReprintSelect(ByVal dtFromShiftStartDate As Date, ByVal dtToShiftStartDate As Date, ByVal dtFromShiftCloseDate As Date, ByVal dtToShiftCloseDate As Date, ByVal intSiteID As Integer, ByVal bFilterByShiftStartDate As Boolean, ByVal bFilterByShiftCloseDate As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftReprintSelect
        Return MyBase.Channel.ShiftReprintSelect(dtFromShiftStartDate, dtToShiftStartDate, dtFromShiftCloseDate, dtToShiftCloseDate, intSiteID, bFilterByShiftStartDate, bFilterByShiftCloseDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftReprintSelect; keeping the four Dates in order matters just as much here.
    ''' </summary>
    Public Function ShiftReprintSelectAsync(ByVal dtFromShiftStartDate As Date, ByVal dtToShiftStartDate As Date, ByVal dtFromShiftCloseDate As Date, ByVal dtToShiftCloseDate As Date, ByVal intSiteID As Integer, ByVal bFilterByShiftStartDate As Boolean, ByVal bFilterByShiftCloseDate As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftReprintSelectAsync
        Return MyBase.Channel.ShiftReprintSelectAsync(dtFromShiftStartDate, dtToShiftStartDate, dtFromShiftCloseDate, dtToShiftCloseDate, intSiteID, bFilterByShiftStartDate, bFilterByShiftCloseDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists rows by shift ID; the companion below narrows the lookup with a petty-cash ID, and
    ''' ShiftPettyCashSave sends changes back.
    ''' </summary>
    Public Function ShiftPettyCashList(ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftPettyCashList
        Return MyBase.Channel.ShiftPettyCashList(ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftPettyCashList with the same two arguments.
    ''' </summary>
    Public Function ShiftPettyCashListAsync(ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftPettyCashListAsync
        Return MyBase.Channel.ShiftPettyCashListAsync(ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes both the shift ID and a petty-cash ID, in that order; both are Integers, so swapping
    ''' them compiles but asks for different data.
    ''' </summary>
    Public Function ShiftPettyCashListForShiftPettyCashID(ByVal ShiftID As Integer, ByVal ShiftPettyCashID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftPettyCashListForShiftPettyCashID
        Return MyBase.Channel.ShiftPettyCashListForShiftPettyCashID(ShiftID, ShiftPettyCashID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the same two IDs and dealer code are forwarded unchanged.
    ''' </summary>
    Public Function ShiftPettyCashListForShiftPettyCashIDAsync(ByVal ShiftID As Integer, ByVal ShiftPettyCashID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftPettyCashListForShiftPettyCashIDAsync
        Return MyBase.Channel.ShiftPettyCashListForShiftPettyCashIDAsync(ShiftID, ShiftPettyCashID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Change-set save: the returned DataSet is the service's reply and is the one to keep after
    ''' the call, since dsChanges is not updated here.
    ''' </summary>
    Public Function ShiftPettyCashSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ShiftPettyCashSave
        Return MyBase.Channel.ShiftPettyCashSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ShiftPettyCashSave; the reply DataSet arrives with the Task.
    ''' </summary>
    Public Function ShiftPettyCashSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ShiftPettyCashSaveAsync
        Return MyBase.Channel.ShiftPettyCashSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ChannelID, NetwrkID and ConnectionTypeID are Short, so a caller holding Integers must narrow
    ''' them; in VB, CShort(40000) throws OverflowException because Short tops out at 32767. The
    ''' dealer code sits before dealerID and EmployeeID here instead of last.
    ''' </summary>
    Public Function ExpectedCommissionReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Short, ByVal NetwrkID As Short, ByVal ConnectionTypeID As Short, ByVal strDealerCode As String, ByVal dealerID As Integer, ByVal EmployeeID As Integer) As System.Data.DataSet Implements wsMainSoap.ExpectedCommissionReport
        Return MyBase.Channel.ExpectedCommissionReport(FromDate, ToDate, ChannelID, NetwrkID, ConnectionTypeID, strDealerCode, dealerID, EmployeeID)
    End Function
    
    ''' <summary>
    ''' Async twin with the same Short parameters and the same argument order.
    ''' </summary>
    Public Function ExpectedCommissionReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Short, ByVal NetwrkID As Short, ByVal ConnectionTypeID As Short, ByVal strDealerCode As String, ByVal dealerID As Integer, ByVal EmployeeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ExpectedCommissionReportAsync
        Return MyBase.Channel.ExpectedCommissionReportAsync(FromDate, ToDate, ChannelID, NetwrkID, ConnectionTypeID, strDealerCode, dealerID, EmployeeID)
    End Function
    
    ''' <summary>
    ''' All five values are sent on every call, so a filter the caller does not need still has to be
    ''' supplied with some value.
    ''' </summary>
    Public Function CommissionStatementSearch(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal dtStatementStartDate As Date, ByVal dtStatementEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CommissionStatementSearch
        Return MyBase.Channel.CommissionStatementSearch(sStatementRef, iServiceProvider, dtStatementStartDate, dtStatementEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of CommissionStatementSearch with the same five arguments.
    ''' </summary>
    Public Function CommissionStatementSearchAsync(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal dtStatementStartDate As Date, ByVal dtStatementEndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CommissionStatementSearchAsync
        Return MyBase.Channel.CommissionStatementSearchAsync(sStatementRef, iServiceProvider, dtStatementStartDate, dtStatementEndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' RecentStatement is forwarded as an Integer with no range check, so zero or a negative number
    ''' reaches the service unchanged.
    ''' </summary>
    Public Function CommissionRecentStatementSearch(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal RecentStatement As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CommissionRecentStatementSearch
        Return MyBase.Channel.CommissionRecentStatementSearch(sStatementRef, iServiceProvider, RecentStatement, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of CommissionRecentStatementSearch; the four values go out in the same order.
    ''' </summary>
    Public Function CommissionRecentStatementSearchAsync(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal RecentStatement As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CommissionRecentStatementSearchAsync
        Return MyBase.Channel.CommissionRecentStatementSearchAsync(sStatementRef, iServiceProvider, RecentStatement, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a single statement ID; a zero or negative ID is sent as is.
    ''' </summary>
    Public Function CommissionStatementWithNetworkList(ByVal iConnectionStatementID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CommissionStatementWithNetworkList
        Return MyBase.Channel.CommissionStatementWithNetworkList(iConnectionStatementID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin; the DataSet is read from the completed Task.
    ''' </summary>
    Public Function CommissionStatementWithNetworkListAsync(ByVal iConnectionStatementID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CommissionStatementWithNetworkListAsync
        Return MyBase.Channel.CommissionStatementWithNetworkListAsync(iConnectionStatementID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Change-set save like the shift saves: the reply DataSet is returned and dsChanges is left as
    ''' the caller passed it.
    ''' </summary>
    Public Function CommissionStatementSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CommissionStatementSave
        Return MyBase.Channel.CommissionStatementSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of CommissionStatementSave.
    ''' </summary>
    Public Function CommissionStatementSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CommissionStatementSaveAsync
        Return MyBase.Channel.CommissionStatementSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only a start date is supplied, with no end date, alongside the provider ID.
    ''' </summary>
    Public Function ListCommissionDisputeSummary(ByVal ServiceProviderID As Integer, ByVal fromdate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ListCommissionDisputeSummary
        Return MyBase.Channel.ListCommissionDisputeSummary(ServiceProviderID, fromdate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ListCommissionDisputeSummary with the same three arguments.
    ''' </summary>
    Public Function ListCommissionDisputeSummaryAsync(ByVal ServiceProviderID As Integer, ByVal fromdate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ListCommissionDisputeSummaryAsync
        Return MyBase.Channel.ListCommissionDisputeSummaryAsync(ServiceProviderID, fromdate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up statements by the payment ID passed in; no check is made that the ID is positive.
    ''' </summary>
    Public Function CommissionStatementListByCommissionPaymentID(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CommissionStatementListByCommissionPaymentID
        Return MyBase.Channel.CommissionStatementListByCommissionPaymentID(iCommissionPaymentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin with the same two arguments.
    ''' </summary>
    Public Function CommissionStatementListByCommissionPaymentIDAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CommissionStatementListByCommissionPaymentIDAsync
        Return MyBase.Channel.CommissionStatementListByCommissionPaymentIDAsync(iCommissionPaymentID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns only a Boolean; the reason for a False result is not carried back through this
    ''' member.
    ''' </summary>
    Public Function ReverseCommissionStatement(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.ReverseCommissionStatement
        Return MyBase.Channel.ReverseCommissionStatement(CommissionStatementID, ReverseEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task(Of Boolean); the result must be awaited before the caller treats the reversal as done.
    ''' </summary>
    Public Function ReverseCommissionStatementAsync(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.ReverseCommissionStatementAsync
        Return MyBase.Channel.ReverseCommissionStatementAsync(CommissionStatementID, ReverseEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same three inputs and Boolean result as ReverseCommissionStatement, so the two are
    ''' interchangeable at compile time; which one is called decides the remote operation.
    ''' </summary>
    Public Function QuickReverseCommissionStatement(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.QuickReverseCommissionStatement
        Return MyBase.Channel.QuickReverseCommissionStatement(CommissionStatementID, ReverseEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of QuickReverseCommissionStatement.
    ''' </summary>
    Public Function QuickReverseCommissionStatementAsync(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.QuickReverseCommissionStatementAsync
        Return MyBase.Channel.QuickReverseCommissionStatementAsync(CommissionStatementID, ReverseEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bPrePay is an Integer parameter; with Option Strict Off a Boolean argument converts to -1
    ''' for True and 0 for False, while with Option Strict On the caller must convert it explicitly.
    ''' sSelectedNetworks, sFilter and sStatementRef are sent as given.
    ''' </summary>
    Public Function ReconciliationSearch(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReconciliationSearch
        Return MyBase.Channel.ReconciliationSearch(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, sStatementRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ReconciliationSearch with the same nine arguments in the same order.
    ''' </summary>
    Public Function ReconciliationSearchAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReconciliationSearchAsync
        Return MyBase.Channel.ReconciliationSearchAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, sStatementRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three IDs select the allocations; which ones act as filters is decided remotely, and zeros
    ''' are sent as zeros.
    ''' </summary>
    Public Function PaymentAllocationList(ByVal PaymentAllocationID As Integer, ByVal AllocatedFromPaymentID As Integer, ByVal AllocatedToInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.PaymentAllocationList
        Return MyBase.Channel.PaymentAllocationList(PaymentAllocationID, AllocatedFromPaymentID, AllocatedToInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of PaymentAllocationList.
    ''' </summary>
    Public Function PaymentAllocationListAsync(ByVal PaymentAllocationID As Integer, ByVal AllocatedFromPaymentID As Integer, ByVal AllocatedToInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.PaymentAllocationListAsync
        Return MyBase.Channel.PaymentAllocationListAsync(PaymentAllocationID, AllocatedFromPaymentID, AllocatedToInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single invoice ID plus dealer code, returned as a DataSet.
    ''' </summary>
    Public Function InvoiceList(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.InvoiceList
        Return MyBase.Channel.InvoiceList(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of InvoiceList.
    ''' </summary>
    Public Function InvoiceListAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.InvoiceListAsync
        Return MyBase.Channel.InvoiceListAsync(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same inputs as InvoiceList but a separate remote operation, so the two cannot be swapped
    ''' without changing what comes back.
    ''' </summary>
    Public Function InvoiceListWithSODetails(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.InvoiceListWithSODetails
        Return MyBase.Channel.InvoiceListWithSODetails(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of InvoiceListWithSODetails.
    ''' </summary>
    Public Function InvoiceListWithSODetailsAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.InvoiceListWithSODetailsAsync
        Return MyBase.Channel.InvoiceListWithSODetailsAsync(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a sale order ID rather than an invoice ID, yet returns a DataSet like the invoice
    ''' lookups.
    ''' </summary>
    Public Function MarkInvoiceCompletedSaleOrders(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.MarkInvoiceCompletedSaleOrders
        Return MyBase.Channel.MarkInvoiceCompletedSaleOrders(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of MarkInvoiceCompletedSaleOrders.
    ''' </summary>
    Public Function MarkInvoiceCompletedSaleOrdersAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.MarkInvoiceCompletedSaleOrdersAsync
        Return MyBase.Channel.MarkInvoiceCompletedSaleOrdersAsync(SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single invoice ID, forwarded unchanged.
    ''' </summary>
    Public Function InvoicePrinting(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.InvoicePrinting
        Return MyBase.Channel.InvoicePrinting(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of InvoicePrinting.
    ''' </summary>
    Public Function InvoicePrintingAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.InvoicePrintingAsync
        Return MyBase.Channel.InvoicePrintingAsync(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Single invoice ID, forwarded unchanged.
    ''' </summary>
    Public Function InvoicePayments(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.InvoicePayments
        Return MyBase.Channel.InvoicePayments(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of InvoicePayments.
    ''' </summary>
    Public Function InvoicePaymentsAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.InvoicePaymentsAsync
        Return MyBase.Channel.InvoicePaymentsAsync(iInvoiceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Change-set save that also carries the site and employee IDs; the returned DataSet is the
    ''' service's reply and is not merged into dsChanges here.
    ''' </summary>
    Public Function InvoiceSave(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.InvoiceSave
        Return MyBase.Channel.InvoiceSave(dsChanges, SiteID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of InvoiceSave with the same four arguments.
    ''' </summary>
    Public Function InvoiceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.InvoiceSaveAsync
        Return MyBase.Channel.InvoiceSaveAsync(dsChanges, SiteID, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Wrapper form implementing the contract's DistributionInvoiceSaveDataSet; its response
    ''' carries both a byte array result and a message string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DistributionInvoiceSaveDataSet(ByVal request As EmailReaderService.ws.DistributionInvoiceSaveDataSetRequest) As EmailReaderService.ws.DistributionInvoiceSaveDataSetResponse Implements EmailReaderService.ws.wsMainSoap.DistributionInvoiceSaveDataSet
        ' The caller's request is sent unchanged and the whole response returned.
        Return MyBase.Channel.DistributionInvoiceSaveDataSet(request)
    End Function
    
    ''' <summary>
    ''' Plain-argument overload that gives the response's sMessage back through a ByRef parameter:
    ''' the caller's text is sent in the request and then replaced with whatever the service
    ''' returns. It returns the byte array from the response.
    ''' </summary>
    Public Function DistributionInvoiceSaveDataSet(ByVal iDespatchIDs() As Integer, ByVal iAfterDespatchDespatchIDs() As Integer, ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iCurrencyID As Integer, ByVal iWorkstationID As Integer, ByVal sUserName As String, ByVal bByDispatchDate As Boolean, ByRef sMessage As String, ByVal bCheckProcessControl As Boolean, ByVal strDealerCode As String) As Byte()
        ' A new request per call, local to this method.
        Dim inValue As EmailReaderService.ws.DistributionInvoiceSaveDataSetRequest = New EmailReaderService.ws.DistributionInvoiceSaveDataSetRequest()
        ' The two ID arrays are forwarded as given; Nothing or an empty array reaches the request
        ' unchanged.
        inValue.iDespatchIDs = iDespatchIDs
        inValue.iAfterDespatchDespatchIDs = iAfterDespatchDespatchIDs
        inValue.iSiteID = iSiteID
        inValue.iEmployeeID = iEmployeeID
        inValue.iCurrencyID = iCurrencyID
        inValue.iWorkstationID = iWorkstationID
        inValue.sUserName = sUserName
        inValue.bByDispatchDate = bByDispatchDate
        ' sMessage goes out in the request as well as coming back in the response, matching its
        ' ByRef role.
        inValue.sMessage = sMessage
        inValue.bCheckProcessControl = bCheckProcessControl
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface to the wrapper form above, which reaches the channel.
        Dim retVal As EmailReaderService.ws.DistributionInvoiceSaveDataSetResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DistributionInvoiceSaveDataSet(inValue)
        ' Copies the reply message into the caller's variable before returning; if the call
        ' throws, this line never runs and the caller's sMessage keeps its old value.
        sMessage = retVal.sMessage
        ' Returns the byte array; its content is defined by the service.
        Return retVal.DistributionInvoiceSaveDataSetResult
    End Function
    
    ''' <summary>
    ''' Async callers pass a filled DistributionInvoiceSaveDataSetRequest and read sMessage and the
    ''' byte array from the awaited response; no ByRef copy-back happens here.
    ''' </summary>
    Public Function DistributionInvoiceSaveDataSetAsync(ByVal request As EmailReaderService.ws.DistributionInvoiceSaveDataSetRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DistributionInvoiceSaveDataSetResponse) Implements EmailReaderService.ws.wsMainSoap.DistributionInvoiceSaveDataSetAsync
        Return MyBase.Channel.DistributionInvoiceSaveDataSetAsync(request)
    End Function
    
    ''' <summary>
    ''' Boolean-returning sibling of DistributionInvoiceSaveDataSet with the same despatch, site,
    ''' employee, currency, workstation, user and date-flag inputs but no message or process-control
    ''' flag, so a False result carries no explanation back.
    ''' </summary>
    Public Function DistributionInvoiceSave(ByVal iDespatchIDs() As Integer, ByVal iAfterDespatchDespatchIDs() As Integer, ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iCurrencyID As Integer, ByVal iWorkstationID As Integer, ByVal sUserName As String, ByVal bByDispatchDate As Boolean, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.DistributionInvoiceSave
        ' Passed straight through; the arrays may be Nothing or empty and reach the channel
        ' unchanged.
        Return MyBase.Channel.DistributionInvoiceSave(iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, strDealerCode)
    End Function
    
End Class
