' Client-side proxy for a SOAP web service. Each operation of the wsMainSoap contract appears here
' as a method that passes its arguments to the WCF channel held by ClientBase and returns the
' service's reply unchanged. Most operations come in pairs: a blocking method, and an Async
' variant that returns a Task of the same result type; the only state the two share is that
' channel. A few operations use request and response message objects, and for those a public
' overload with plain parameters packs the arguments into the request object, calls the
' message-level overload through the interface, and in the blocking case reads the result field
' back out. Option Strict Off allows late binding and implicit narrowing conversions anywhere in
' this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Blocks until the service replies. A SOAP fault or transport error comes back as an exception
    ''' thrown by the channel, not as an empty DataSet, so callers that want to keep going must
    ''' catch it.
    ''' </summary>
    Public Function CustomerReturnPolicyList(ByVal CustomerReturnPolicyID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerReturnPolicyList
        ' MyBase.Channel is the contract channel that ClientBase creates from this client's
        ' endpoint. If it has faulted, every later call on this instance fails, and the client has
        ' to be aborted and rebuilt.
        Return MyBase.Channel.CustomerReturnPolicyList(CustomerReturnPolicyID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the Task-based twin of the method above. It returns as soon as the request is sent,
    ''' and any fault or transport error shows up only when the Task is awaited or its Result is
    ''' read.
    ''' </summary>
    Public Function CustomerReturnPolicyListAsync(ByVal CustomerReturnPolicyID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerReturnPolicyListAsync
        ' The channel builds the Task itself, so nothing here runs after the reply arrives; any
        ' post-processing belongs in the caller's continuation.
        Return MyBase.Channel.CustomerReturnPolicyListAsync(CustomerReturnPolicyID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The DataSet is serialized into the SOAP message. The DataSet returned is built from the
    ''' reply, so any changes the service makes show up only in the returned object, never in ds.
    ''' </summary>
    Public Function CustomerReturnPolicyUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerReturnPolicyUpdate
        ' Arguments go to the channel in the same order as the contract declares them; swapping ds
        ' and strDealerCode here would not compile, because their types differ.
        Return MyBase.Channel.CustomerReturnPolicyUpdate(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the updated DataSet through a Task. The ds passed in must not be changed until the
    ''' send has started, because it is serialized from the caller's object.
    ''' </summary>
    Public Function CustomerReturnPolicyUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerReturnPolicyUpdateAsync
        Return MyBase.Channel.CustomerReturnPolicyUpdateAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Both arguments go out as they are, with no check on the client side; range checks such as
    ''' rejecting a zero or negative WorkstationID happen only wherever the service does them.
    ''' </summary>
    Public Function WorkstationListByID(ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkstationListByID
        Return MyBase.Channel.WorkstationListByID(WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the lookup by workstation ID. The result type is the same DataSet, wrapped in
    ''' a Task.
    ''' </summary>
    Public Function WorkstationListByIDAsync(ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkstationListByIDAsync
        Return MyBase.Channel.WorkstationListByIDAsync(WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' MACAddress is sent as a plain string, with no normalization of case or separators, so the
    ''' caller must format it the way the service stores it.
    ''' </summary>
    Public Function WorkstationList(ByVal MACAddress As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkstationList
        Return MyBase.Channel.WorkstationList(MACAddress, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the MAC address lookup. An exception from the service shows up when the
    ''' Task is awaited.
    ''' </summary>
    Public Function WorkstationListAsync(ByVal MACAddress As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkstationListAsync
        Return MyBase.Channel.WorkstationListAsync(MACAddress, strDealerCode)
    End Function
    
    ''' <summary>
    ''' IsWEB is sent as a SOAP boolean alongside SiteID. Any filtering it causes happens on the
    ''' service, not here.
    ''' </summary>
    Public Function WorkstationListBySite(ByVal SiteID As Integer, ByVal IsWEB As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkstationListBySite
        Return MyBase.Channel.WorkstationListBySite(SiteID, IsWEB, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async variant of the site-based workstation lookup, with the same three arguments in the
    ''' same order.
    ''' </summary>
    Public Function WorkstationListBySiteAsync(ByVal SiteID As Integer, ByVal IsWEB As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkstationListBySiteAsync
        Return MyBase.Channel.WorkstationListBySiteAsync(SiteID, IsWEB, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the changed rows together with a MACAddress and a site ID. LogedInSiteID keeps the
    ''' spelling of the contract member, and renaming it here would not change the name used on the
    ''' wire.
    ''' </summary>
    Public Function WorkstationSave(ByVal dsChanges As System.Data.DataSet, ByVal MACAddress As String, ByVal LogedInSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkstationSave
        Return MyBase.Channel.WorkstationSave(dsChanges, MACAddress, LogedInSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the four-argument workstation save, returning the reply DataSet once the
    ''' service answers.
    ''' </summary>
    Public Function WorkstationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal MACAddress As String, ByVal LogedInSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkstationSaveAsync
        Return MyBase.Channel.WorkstationSaveAsync(dsChanges, MACAddress, LogedInSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A second save operation for workstations. It takes only the changed rows and a dealer code,
    ''' and is a separate contract operation from WorkstationSave, not an overload of it.
    ''' </summary>
    Public Function SaveWorkstation(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveWorkstation
        Return MyBase.Channel.SaveWorkstation(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of SaveWorkstation. It forwards both arguments unchanged.
    ''' </summary>
    Public Function SaveWorkstationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveWorkstationAsync
        Return MyBase.Channel.SaveWorkstationAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves label printer rows for a workstation. The reply DataSet is whatever the service sends
    ''' back after the save.
    ''' </summary>
    Public Function WorkStationLabelPrinterSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkStationLabelPrinterSave
        Return MyBase.Channel.WorkStationLabelPrinterSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based variant of the label printer save.
    ''' </summary>
    Public Function WorkStationLabelPrinterSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkStationLabelPrinterSaveAsync
        Return MyBase.Channel.WorkStationLabelPrinterSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes both a label printer ID and a workstation ID, so one call can narrow the result by
    ''' either key; how the service combines them is not decided here.
    ''' </summary>
    Public Function WorkStationLabelPrinterList(ByVal WorkstationLabelPrinterID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WorkStationLabelPrinterList
        Return MyBase.Channel.WorkStationLabelPrinterList(WorkstationLabelPrinterID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the label printer list, with the two integer keys in the same order.
    ''' </summary>
    Public Function WorkStationLabelPrinterListAsync(ByVal WorkstationLabelPrinterID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WorkStationLabelPrinterListAsync
        Return MyBase.Channel.WorkStationLabelPrinterListAsync(WorkstationLabelPrinterID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The iManufacturerID prefix follows the service contract's Hungarian naming, and the value is
    ''' forwarded as it is.
    ''' </summary>
    Public Function ManufacturerList(ByVal iManufacturerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ManufacturerList
        Return MyBase.Channel.ManufacturerList(iManufacturerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the manufacturer lookup.
    ''' </summary>
    Public Function ManufacturerListAsync(ByVal iManufacturerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ManufacturerListAsync
        Return MyBase.Channel.ManufacturerListAsync(iManufacturerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Manufacturer changes go out as a DataSet, and the saved result comes back as a separate
    ''' DataSet.
    ''' </summary>
    Public Function ManufacturerSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ManufacturerSave
        Return MyBase.Channel.ManufacturerSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the manufacturer save.
    ''' </summary>
    Public Function ManufacturerSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ManufacturerSaveAsync
        Return MyBase.Channel.ManufacturerSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends six arguments, including a Long licence number and two Dates. The Dates are serialized
    ''' as xs:dateTime, so their Kind (local, UTC or unspecified) affects what the service receives.
    ''' </summary>
    Public Function SiteLisenceList(ByVal iLisenceControlID As Integer, ByVal iSiteId As Integer, ByVal lLisenceNumber As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteLisenceList
        Return MyBase.Channel.SiteLisenceList(iLisenceControlID, iSiteId, lLisenceNumber, StartDate, EndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the licence list query, with the same six arguments in the same order.
    ''' </summary>
    Public Function SiteLisenceListAsync(ByVal iLisenceControlID As Integer, ByVal iSiteId As Integer, ByVal lLisenceNumber As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteLisenceListAsync
        Return MyBase.Channel.SiteLisenceListAsync(iLisenceControlID, iSiteId, lLisenceNumber, StartDate, EndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves licence rows; the name keeps the contract's spelling, which must match the service
    ''' operation.
    ''' </summary>
    Public Function SiteLisenceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteLisenceSave
        Return MyBase.Channel.SiteLisenceSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based variant of the licence save.
    ''' </summary>
    Public Function SiteLisenceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteLisenceSaveAsync
        Return MyBase.Channel.SiteLisenceSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asks for licence information for one site and returns it as a DataSet.
    ''' </summary>
    Public Function LatestLisenceInfo(ByVal iSiteId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LatestLisenceInfo
        Return MyBase.Channel.LatestLisenceInfo(iSiteId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the latest licence lookup.
    ''' </summary>
    Public Function LatestLisenceInfoAsync(ByVal iSiteId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LatestLisenceInfoAsync
        Return MyBase.Channel.LatestLisenceInfoAsync(iSiteId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up discount categories by ID, with the same two-argument pattern as the other list
    ''' calls.
    ''' </summary>
    Public Function DiscountCategoryList(ByVal iDiscountCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscountCategoryList
        Return MyBase.Channel.DiscountCategoryList(iDiscountCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the discount category list.
    ''' </summary>
    Public Function DiscountCategoryListAsync(ByVal iDiscountCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscountCategoryListAsync
        Return MyBase.Channel.DiscountCategoryListAsync(iDiscountCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves discount category changes and returns the reply DataSet.
    ''' </summary>
    Public Function DiscountCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DiscountCategorySave
        Return MyBase.Channel.DiscountCategorySave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the discount category save.
    ''' </summary>
    Public Function DiscountCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DiscountCategorySaveAsync
        Return MyBase.Channel.DiscountCategorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and no filter, so every call asks for the same list for that
    ''' dealer.
    ''' </summary>
    Public Function SaleOrderStatusTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusTypeList
        Return MyBase.Channel.SaleOrderStatusTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the status type list.
    ''' </summary>
    Public Function SaleOrderStatusTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusTypeListAsync
        Return MyBase.Channel.SaleOrderStatusTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Filters by three integer keys (country, sales channel and order status type), passed in that
    ''' order.
    ''' </summary>
    Public Function SaleOrderStatusList(ByVal CountryID As Integer, ByVal SalesChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusList
        Return MyBase.Channel.SaleOrderStatusList(CountryID, SalesChannelID, OrderStatusTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the three-key status list.
    ''' </summary>
    Public Function SaleOrderStatusListAsync(ByVal CountryID As Integer, ByVal SalesChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusListAsync
        Return MyBase.Channel.SaleOrderStatusListAsync(CountryID, SalesChannelID, OrderStatusTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Status data for a single country, as a DataSet.
    ''' </summary>
    Public Function SaleOrderStatusByCountrySelect(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusByCountrySelect
        Return MyBase.Channel.SaleOrderStatusByCountrySelect(CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based variant of the per-country status select.
    ''' </summary>
    Public Function SaleOrderStatusByCountrySelectAsync(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusByCountrySelectAsync
        Return MyBase.Channel.SaleOrderStatusByCountrySelectAsync(CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the changes together with the CountryID they belong to, so the service gets the rows
    ''' and their country in one message.
    ''' </summary>
    Public Function SaleOrderStatusByCountryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusByCountryUpdate
        Return MyBase.Channel.SaleOrderStatusByCountryUpdate(dsChanges, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the per-country status update.
    ''' </summary>
    Public Function SaleOrderStatusByCountryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusByCountryUpdateAsync
        Return MyBase.Channel.SaleOrderStatusByCountryUpdateAsync(dsChanges, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Note that the third key is called ChannelID here but SalesChannelID in SaleOrderStatusList;
    ''' only the position and type matter to this proxy.
    ''' </summary>
    Public Function SaleOrderStatusUpdate(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusUpdate
        Return MyBase.Channel.SaleOrderStatusUpdate(dsChanges, CountryID, ChannelID, OrderStatusTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the four-key status update.
    ''' </summary>
    Public Function SaleOrderStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderStatusUpdateAsync
        Return MyBase.Channel.SaleOrderStatusUpdateAsync(dsChanges, CountryID, ChannelID, OrderStatusTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a Boolean instead of a DataSet. InputXml and Response are sent as plain strings,
    ''' which SOAP serialization escapes, so they need no manual encoding.
    ''' </summary>
    Public Function URUCheckLogInsert(ByVal InputXml As String, ByVal Response As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.URUCheckLogInsert
        Return MyBase.Channel.URUCheckLogInsert(InputXml, Response, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task completes with the Boolean reply, and a fault shows up as a faulted Task rather
    ''' than as False.
    ''' </summary>
    Public Function URUCheckLogInsertAsync(ByVal InputXml As String, ByVal Response As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.URUCheckLogInsertAsync
        Return MyBase.Channel.URUCheckLogInsertAsync(InputXml, Response, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three integer keys narrow the result: customer, result record and sale order.
    ''' </summary>
    Public Function IdentityCheckResultList(ByVal customerID As Integer, ByVal IdentityCheckResultID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.IdentityCheckResultList
        Return MyBase.Channel.IdentityCheckResultList(customerID, IdentityCheckResultID, SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the identity check result list.
    ''' </summary>
    Public Function IdentityCheckResultListAsync(ByVal customerID As Integer, ByVal IdentityCheckResultID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.IdentityCheckResultListAsync
        Return MyBase.Channel.IdentityCheckResultListAsync(customerID, IdentityCheckResultID, SaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A Sub with no reply value. A returned call means only that the exchange finished without a
    ''' fault.
    ''' </summary>
    Public Sub IdentityCheckResultInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.IdentityCheckResultInsert
        ' The call still waits for the service's reply message, so failures come back as
        ' exceptions even though there is no return value.
        MyBase.Channel.IdentityCheckResultInsert(ds, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Returns a non-generic Task, which completes with no result once the insert exchange
    ''' finishes.
    ''' </summary>
    Public Function IdentityCheckResultInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.IdentityCheckResultInsertAsync
        Return MyBase.Channel.IdentityCheckResultInsertAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet with a sale order ID and a customer ID, and returns the service's reply as a
    ''' DataSet.
    ''' </summary>
    Public Function SaleOrderValidateForDuplicateData(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal customerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderValidateForDuplicateData
        Return MyBase.Channel.SaleOrderValidateForDuplicateData(ds, SaleOrderID, customerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the duplicate data validation.
    ''' </summary>
    Public Function SaleOrderValidateForDuplicateDataAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal customerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderValidateForDuplicateDataAsync
        Return MyBase.Channel.SaleOrderValidateForDuplicateDataAsync(ds, SaleOrderID, customerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SaleValue is a Decimal, so the amount goes out without binary floating-point rounding.
    ''' </summary>
    Public Function SaleOrderURUCheck(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal ChannelID As Integer, ByVal SaleValue As Decimal, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderURUCheck
        Return MyBase.Channel.SaleOrderURUCheck(ds, SaleOrderID, ChannelID, SaleValue, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the sale order check, with the same five arguments.
    ''' </summary>
    Public Function SaleOrderURUCheckAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal ChannelID As Integer, ByVal SaleValue As Decimal, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderURUCheckAsync
        Return MyBase.Channel.SaleOrderURUCheckAsync(ds, SaleOrderID, ChannelID, SaleValue, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The last argument is named DealerCode here, not strDealerCode; the name does not matter for
    ''' this call, only its position.
    ''' </summary>
    Public Function ChangeSaleEmployee(ByVal SaleOrderID As Integer, ByVal SaleEmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ChangeSaleEmployee
        Return MyBase.Channel.ChangeSaleEmployee(SaleOrderID, SaleEmployeeID, UpdatedEmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the sale employee change, completing with the service's Boolean.
    ''' </summary>
    Public Function ChangeSaleEmployeeAsync(ByVal SaleOrderID As Integer, ByVal SaleEmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ChangeSaleEmployeeAsync
        Return MyBase.Channel.ChangeSaleEmployeeAsync(SaleOrderID, SaleEmployeeID, UpdatedEmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Three-argument Boolean operation; False is a reply from the service, while a fault shows up
    ''' as an exception.
    ''' </summary>
    Public Function ChangeSaleAdmin(ByVal SaleOrderID As Integer, ByVal SaleAdminEmployeeID As Integer, ByVal DealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ChangeSaleAdmin
        Return MyBase.Channel.ChangeSaleAdmin(SaleOrderID, SaleAdminEmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the sale admin change.
    ''' </summary>
    Public Function ChangeSaleAdminAsync(ByVal SaleOrderID As Integer, ByVal SaleAdminEmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ChangeSaleAdminAsync
        Return MyBase.Channel.ChangeSaleAdminAsync(SaleOrderID, SaleAdminEmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches import detail rows for the given id as a DataSet.
    ''' </summary>
    Public Function WebSaleImportDetailsList(ByVal id As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WebSaleImportDetailsList
        Return MyBase.Channel.WebSaleImportDetailsList(id, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the import detail list.
    ''' </summary>
    Public Function WebSaleImportDetailsListAsync(ByVal id As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WebSaleImportDetailsListAsync
        Return MyBase.Channel.WebSaleImportDetailsListAsync(id, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a String instead of a DataSet. The DataSet is sent together with the employee, site,
    ''' workstation and shift IDs.
    ''' </summary>
    Public Function ProcessWebSales(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As String Implements EmailReaderService.ws.wsMainSoap.ProcessWebSales
        Return MyBase.Channel.ProcessWebSales(ds, EmployeeID, SiteID, WorkstationID, ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of web sale processing, completing with the service's String reply.
    ''' </summary>
    Public Function ProcessWebSalesAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements EmailReaderService.ws.wsMainSoap.ProcessWebSalesAsync
        Return MyBase.Channel.ProcessWebSalesAsync(ds, EmployeeID, SiteID, WorkstationID, ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the import DataSet as one message, and the reply DataSet comes back from the same
    ''' exchange.
    ''' </summary>
    Public Function WebSaleImportAllInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.WebSaleImportAllInsert
        Return MyBase.Channel.WebSaleImportAllInsert(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the bulk import insert.
    ''' </summary>
    Public Function WebSaleImportAllInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.WebSaleImportAllInsertAsync
        Return MyBase.Channel.WebSaleImportAllInsertAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Fetches sale order data for one ID.
    ''' </summary>
    Public Function SaleOrderList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderList
        Return MyBase.Channel.SaleOrderList(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the sale order list.
    ''' </summary>
    Public Function SaleOrderListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderListAsync
        Return MyBase.Channel.SaleOrderListAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' StartDate and EndDate travel as xs:dateTime, so a date the caller meant as local time
    ''' arrives with its Kind attached; any range logic is the service's.
    ''' </summary>
    Public Function SaleOrderListByDealer(ByVal iSaleOrderID As Integer, ByVal iDealerID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderListByDealer
        Return MyBase.Channel.SaleOrderListByDealer(iSaleOrderID, iDealerID, StartDate, EndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the dealer-scoped sale order list.
    ''' </summary>
    Public Function SaleOrderListByDealerAsync(ByVal iSaleOrderID As Integer, ByVal iDealerID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderListByDealerAsync
        Return MyBase.Channel.SaleOrderListByDealerAsync(iSaleOrderID, iDealerID, StartDate, EndDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Detail rows for one sale order.
    ''' </summary>
    Public Function SaleOrderDetailList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailList
        Return MyBase.Channel.SaleOrderDetailList(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the sale order detail list.
    ''' </summary>
    Public Function SaleOrderDetailListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailListAsync
        Return MyBase.Channel.SaleOrderDetailListAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Pairs the sale order ID with an existing detail ID, so the service can narrow the items to
    ''' that detail line.
    ''' </summary>
    Public Function SaleOrderItemViaExSaleOrderDtlIDList(ByVal iSaleOrderID As Integer, ByVal ExistingSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderItemViaExSaleOrderDtlIDList
        Return MyBase.Channel.SaleOrderItemViaExSaleOrderDtlIDList(iSaleOrderID, ExistingSaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the lookup by existing detail ID.
    ''' </summary>
    Public Function SaleOrderItemViaExSaleOrderDtlIDListAsync(ByVal iSaleOrderID As Integer, ByVal ExistingSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderItemViaExSaleOrderDtlIDListAsync
        Return MyBase.Channel.SaleOrderItemViaExSaleOrderDtlIDListAsync(iSaleOrderID, ExistingSaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Item rows for one sale order.
    ''' </summary>
    Public Function SaleOrderItemList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderItemList
        Return MyBase.Channel.SaleOrderItemList(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the item list.
    ''' </summary>
    Public Function SaleOrderItemListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderItemListAsync
        Return MyBase.Channel.SaleOrderItemListAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only a site ID and the dealer code.
    ''' </summary>
    Public Function SaleOrderLayawayList(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderLayawayList
        Return MyBase.Channel.SaleOrderLayawayList(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the layaway list.
    ''' </summary>
    Public Function SaleOrderLayawayListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderLayawayListAsync
        Return MyBase.Channel.SaleOrderLayawayListAsync(SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-level overload from default IntelliSense,
    ''' steering callers to the plain-parameter overload below. It takes and returns the whole
    ''' request and response objects.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSaveByte(ByVal request As EmailReaderService.ws.SaleOrderSaveByteRequest) As EmailReaderService.ws.SaleOrderSaveByteResponse Implements EmailReaderService.ws.wsMainSoap.SaleOrderSaveByte
        ' Sends the request object as the message body and returns the full response object
        ' unopened.
        Return MyBase.Channel.SaleOrderSaveByte(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that is not part of the interface. It wraps the byte array and the
    ''' three other arguments into a SaleOrderSaveByteRequest, makes the call, and returns only the
    ''' DataSet result field.
    ''' </summary>
    Public Function SaleOrderSaveByte(ByVal dsChangesByt() As Byte, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request object is made for every call, so no arguments carry over between calls
        ' and concurrent callers share no request state.
        Dim inValue As EmailReaderService.ws.SaleOrderSaveByteRequest = New EmailReaderService.ws.SaleOrderSaveByteRequest()
        inValue.dsChangesByt = dsChangesByt
        inValue.SiteID = SiteID
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        inValue.strDealerCode = strDealerCode
        ' The cast to wsMainSoap sends the call through the interface, which reaches the
        ' request-object overload above and from there the channel.
        Dim retVal As EmailReaderService.ws.SaleOrderSaveByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSaveByte(inValue)
        ' Only the result field is handed back; any other content of the response object is
        ' dropped by this overload.
        Return retVal.SaleOrderSaveByteResult
    End Function
    
    ''' <summary>
    ''' Async message-level overload, hidden from default IntelliSense in the same way as its
    ''' blocking twin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderSaveByteAsync(ByVal request As EmailReaderService.ws.SaleOrderSaveByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSaveByteResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSaveByteAsync
        ' Returns the channel's Task of the full response object.
        Return MyBase.Channel.SaleOrderSaveByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this returns a Task of the response object, not of the
    ''' DataSet, so callers must read SaleOrderSaveByteResult themselves after awaiting it.
    ''' </summary>
    Public Function SaleOrderSaveByteAsync(ByVal dsChangesByt() As Byte, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderSaveByteResponse)
        ' The request is filled field by field from the arguments, so a field added to
        ' SaleOrderSaveByteRequest is sent only once a matching assignment is added here.
        Dim inValue As EmailReaderService.ws.SaleOrderSaveByteRequest = New EmailReaderService.ws.SaleOrderSaveByteRequest()
        inValue.dsChangesByt = dsChangesByt
        inValue.SiteID = SiteID
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        inValue.strDealerCode = strDealerCode
        ' Passes the interface call's Task straight back, with no continuation that unwraps the
        ' result.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderSaveByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' DataSet-based sale order save. bCalculateStaffCommission is sent as a plain flag, and
    ''' whatever it triggers happens on the service.
    ''' </summary>
    Public Function SaleOrderSave(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSave
        Return MyBase.Channel.SaleOrderSave(dsChanges, SiteID, bCalculateStaffCommission, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the DataSet sale order save.
    ''' </summary>
    Public Function SaleOrderSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSaveAsync
        Return MyBase.Channel.SaleOrderSaveAsync(dsChanges, SiteID, bCalculateStaffCommission, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same save pattern, but with a WorkstationID in place of the commission flag.
    ''' </summary>
    Public Function SaleOrderSaveWithWorkstation(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSaveWithWorkstation
        Return MyBase.Channel.SaleOrderSaveWithWorkstation(dsChanges, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the save with workstation.
    ''' </summary>
    Public Function SaleOrderSaveWithWorkstationAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSaveWithWorkstationAsync
        Return MyBase.Channel.SaleOrderSaveWithWorkstationAsync(dsChanges, SiteID, WorkstationID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three-argument save; the service decides what transaction scope is used.
    ''' </summary>
    Public Function SaleOrderSaveWithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderSaveWithTransaction
        Return MyBase.Channel.SaleOrderSaveWithTransaction(dsChanges, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the save with transaction.
    ''' </summary>
    Public Function SaleOrderSaveWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderSaveWithTransactionAsync
        Return MyBase.Channel.SaleOrderSaveWithTransactionAsync(dsChanges, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-level overload for the dealer return save, hidden from default IntelliSense and
    ''' returning the full response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerReturnSaleOrderSaveWithTransaction(ByVal request As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionRequest) As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionResponse Implements EmailReaderService.ws.wsMainSoap.DealerReturnSaleOrderSaveWithTransaction
        ' Sends the wrapped request unchanged through the channel.
        Return MyBase.Channel.DealerReturnSaleOrderSaveWithTransaction(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload taking seven arguments. It returns the Byte array held in the
    ''' response's result field, not a DataSet.
    ''' </summary>
    Public Function DealerReturnSaleOrderSaveWithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As Byte()
        ' Each of the seven arguments goes into its matching field of a fresh request object
        ' before the call.
        Dim inValue As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionRequest = New EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionRequest()
        inValue.dsChanges = dsChanges
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.CompleteOrder = CompleteOrder
        inValue.GetInvoiceData = GetInvoiceData
        inValue.WorkstationID = WorkstationID
        inValue.strDealerCode = strDealerCode
        ' Calls through the interface so that the message-level overload above, and then the
        ' channel, handles the exchange.
        Dim retVal As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnSaleOrderSaveWithTransaction(inValue)
        ' Unwraps the Byte array result; the caller is responsible for interpreting those bytes.
        Return retVal.DealerReturnSaleOrderSaveWithTransactionResult
    End Function
    
    ''' <summary>
    ''' Async message-level overload for the dealer return save.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerReturnSaleOrderSaveWithTransactionAsync(ByVal request As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionResponse) Implements EmailReaderService.ws.wsMainSoap.DealerReturnSaleOrderSaveWithTransactionAsync
        Return MyBase.Channel.DealerReturnSaleOrderSaveWithTransactionAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response object, so awaiting it gives the wrapper and not the Byte
    ''' array; read DealerReturnSaleOrderSaveWithTransactionResult from it.
    ''' </summary>
    Public Function DealerReturnSaleOrderSaveWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionResponse)
        Dim inValue As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionRequest = New EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionRequest()
        inValue.dsChanges = dsChanges
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.CompleteOrder = CompleteOrder
        inValue.GetInvoiceData = GetInvoiceData
        inValue.WorkstationID = WorkstationID
        inValue.strDealerCode = strDealerCode
        ' The Task goes back to the caller as it is, with no unwrapping step added.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnSaleOrderSaveWithTransactionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level overload for the byte-based dealer return save, hidden from default
    ''' IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerReturnSaleOrderSaveWithTransactionByte(ByVal request As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteRequest) As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteResponse Implements EmailReaderService.ws.wsMainSoap.DealerReturnSaleOrderSaveWithTransactionByte
        ' Forwards the whole request object through the channel.
        Return MyBase.Channel.DealerReturnSaleOrderSaveWithTransactionByte(request)
    End Function
    
    ''' <summary>
    ''' Both the input changes (dsByteChanges) and the result are byte arrays, with the other six
    ''' arguments the same as in the DataSet-based variant.
    ''' </summary>
    Public Function DealerReturnSaleOrderSaveWithTransactionByte(ByVal dsByteChanges() As Byte, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteRequest = New EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteRequest()
        inValue.dsByteChanges = dsByteChanges
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.CompleteOrder = CompleteOrder
        inValue.GetInvoiceData = GetInvoiceData
        inValue.WorkstationID = WorkstationID
        inValue.strDealerCode = strDealerCode
        ' The interface cast reaches the request-object overload, which uses the channel.
        Dim retVal As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnSaleOrderSaveWithTransactionByte(inValue)
        ' Only the result field of the response is returned.
        Return retVal.DealerReturnSaleOrderSaveWithTransactionByteResult
    End Function
    
    ''' <summary>
    ''' Async message-level overload of the byte-based dealer return save.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DealerReturnSaleOrderSaveWithTransactionByteAsync(ByVal request As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteResponse) Implements EmailReaderService.ws.wsMainSoap.DealerReturnSaleOrderSaveWithTransactionByteAsync
        Return MyBase.Channel.DealerReturnSaleOrderSaveWithTransactionByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the response wrapper; callers must take
    ''' DealerReturnSaleOrderSaveWithTransactionByteResult from it after awaiting.
    ''' </summary>
    Public Function DealerReturnSaleOrderSaveWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteResponse)
        Dim inValue As EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteRequest = New EmailReaderService.ws.DealerReturnSaleOrderSaveWithTransactionByteRequest()
        inValue.dsByteChanges = dsByteChanges
        inValue.SiteID = SiteID
        inValue.EmployeeID = EmployeeID
        inValue.CompleteOrder = CompleteOrder
        inValue.GetInvoiceData = GetInvoiceData
        inValue.WorkstationID = WorkstationID
        inValue.strDealerCode = strDealerCode
        ' Forwards the interface call's Task as it is.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).DealerReturnSaleOrderSaveWithTransactionByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends a sale order ID, a PO reference string and the updating employee's ID, and returns the
    ''' service's Boolean.
    ''' </summary>
    Public Function UpdatePOReference(ByVal SaleOrderID As Integer, ByVal POReference As String, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.UpdatePOReference
        Return MyBase.Channel.UpdatePOReference(SaleOrderID, POReference, UpdatedEmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the PO reference update.
    ''' </summary>
    Public Function UpdatePOReferenceAsync(ByVal SaleOrderID As Integer, ByVal POReference As String, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.UpdatePOReferenceAsync
        Return MyBase.Channel.UpdatePOReferenceAsync(SaleOrderID, POReference, UpdatedEmployeeID, DealerCode)
    End Function
    
    ''' <summary>
    ''' Saves item changes for a site and returns the reply DataSet.
    ''' </summary>
    Public Function SaleOrderItemUpdate(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderItemUpdate
        Return MyBase.Channel.SaleOrderItemUpdate(dsChanges, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the item update.
    ''' </summary>
    Public Function SaleOrderItemUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderItemUpdateAsync
        Return MyBase.Channel.SaleOrderItemUpdateAsync(dsChanges, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eleven arguments, forwarded in exactly this order: two DataSets, two sale-type flags, three
    ''' login and workstation IDs, a settlement flag, the original order ID, the commission flag and
    ''' the dealer code. Adding an argument means changing this signature, the interface, and the
    ''' call on the next line.
    ''' </summary>
    Public Function SaleOrderRetailSave(ByVal dsChanges As System.Data.DataSet, ByVal dsInvoiceChanges As System.Data.DataSet, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSave
        Return MyBase.Channel.SaleOrderRetailSave(dsChanges, dsInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the retail save, with the same eleven arguments in the same order.
    ''' </summary>
    Public Function SaleOrderRetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsInvoiceChanges As System.Data.DataSet, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSaveAsync
        Return MyBase.Channel.SaleOrderRetailSaveAsync(dsChanges, dsInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode)
    End Function
    
    ''' <summary>
    ''' SOIDs is an Integer array sent as a SOAP array. An empty array is still sent, and the
    ''' service decides what the result is for it.
    ''' </summary>
    Public Function CancelSaleOrders(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal dtUpdateDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CancelSaleOrders
        Return MyBase.Channel.CancelSaleOrders(SOIDs, EmployeeID, dtUpdateDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the bulk cancel, completing with the service's Boolean.
    ''' </summary>
    Public Function CancelSaleOrdersAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal dtUpdateDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CancelSaleOrdersAsync
        Return MyBase.Channel.CancelSaleOrdersAsync(SOIDs, EmployeeID, dtUpdateDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Cancels one order. Note the argument order here (ID, date, employee) differs from
    ''' CancelSaleOrders (IDs, employee, date), so callers must not swap the two calls blindly.
    ''' </summary>
    Public Function SaleOrderCancel(ByVal iSaleOrderID As Integer, ByVal dtUpdateDate As Date, ByVal iLoginEmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderCancel
        Return MyBase.Channel.SaleOrderCancel(iSaleOrderID, dtUpdateDate, iLoginEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of the single order cancel.
    ''' </summary>
    Public Function SaleOrderCancelAsync(ByVal iSaleOrderID As Integer, ByVal dtUpdateDate As Date, ByVal iLoginEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderCancelAsync
        Return MyBase.Channel.SaleOrderCancelAsync(iSaleOrderID, dtUpdateDate, iLoginEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asks the service for a Boolean about the order before cancelling; this proxy does not
    ''' enforce calling it first.
    ''' </summary>
    Public Function SaleOrderCancelValidate(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaleOrderCancelValidate
        Return MyBase.Channel.SaleOrderCancelValidate(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-based form of the cancel validation.
    ''' </summary>
    Public Function SaleOrderCancelValidateAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaleOrderCancelValidateAsync
        Return MyBase.Channel.SaleOrderCancelValidateAsync(iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two-argument Boolean operation on one sale order. No async twin of it is declared in this
    ''' class.
    ''' </summary>
    Public Function CorrectSaleOrderStatus(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CorrectSaleOrderStatus
        Return MyBase.Channel.CorrectSaleOrderStatus(iSaleOrderID, strDealerCode)
    End Function
    
End Class
