' Turns each wsMainSoap service operation into an ordinary method by passing its arguments to
' MyBase.Channel, the WCF channel proxy that ClientBase owns. Each operation has a synchronous
' form that returns the reply directly and an Async form that returns a Task of it. Some
' operations use request and response message types. For those, an advanced overload forwards the
' message object unchanged. A plain overload builds that message field by field, calls the message
' overload through the interface, and unwraps the result. Every plain overload takes a dealer code
' as its last argument. The only state involved is the channel held by the base class, and nothing
' in this class requires calls in a particular order.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Sends the supplier ID, the GRN received date range and the dealer code in one round trip and
    ''' returns the DataSet the service replies with. bIsGroupByProduct is typed Integer, not
    ''' Boolean, so whatever number the caller passes, for example 1 or 0, travels unchanged. This
    ''' method does not check that the From date precedes the To date and does not clamp either
    ''' date.
    ''' </summary>
    Public Function FulfillmentOrderProductReceivedReport(ByVal iSupplierID As Integer, ByVal GRNReceivedDateFrom As Date, ByVal GRNReceivedDateTo As Date, ByVal bIsGroupByProduct As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FulfillmentOrderProductReceivedReport
        ' The call blocks until the reply arrives. A transport failure or a SOAP fault from the
        ' service surfaces here as an exception from the channel, not as an empty DataSet.
        Return MyBase.Channel.FulfillmentOrderProductReceivedReport(iSupplierID, GRNReceivedDateFrom, GRNReceivedDateTo, bIsGroupByProduct, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same arguments and gives the same reply as the synchronous report call. The Task
    ''' comes straight from the channel with no Await in this method, so no context is captured here
    ''' and the caller decides when to await. The DataSet, or the failure, is observed through that
    ''' Task.
    ''' </summary>
    Public Function FulfillmentOrderProductReceivedReportAsync(ByVal iSupplierID As Integer, ByVal GRNReceivedDateFrom As Date, ByVal GRNReceivedDateTo As Date, ByVal bIsGroupByProduct As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FulfillmentOrderProductReceivedReportAsync
        Return MyBase.Channel.FulfillmentOrderProductReceivedReportAsync(iSupplierID, GRNReceivedDateFrom, GRNReceivedDateTo, bIsGroupByProduct, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is serialized into the request message, so edits the service makes are not
    ''' reflected in the caller's DataSet object. Updated rows must be taken from the returned
    ''' DataSet. This method does not check the argument for Nothing.
    ''' </summary>
    Public Function SaveFulfilmentDespatchImport(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.SaveFulfilmentDespatchImport
        Return MyBase.Channel.SaveFulfilmentDespatchImport(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Async form of the despatch import save follows the same by-value rule. A caller awaiting
    ''' this Task still reads results only from the DataSet the Task yields, never from the one it
    ''' passed in.
    ''' </summary>
    Public Function SaveFulfilmentDespatchImportAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.SaveFulfilmentDespatchImportAsync
        Return MyBase.Channel.SaveFulfilmentDespatchImportAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns a DataSet. Nothing is cached on the client, so each
    ''' call is a fresh round trip even when the same dealer code is repeated.
    ''' </summary>
    Public Function FulfilmentDespatchImportEmptyList(ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FulfilmentDespatchImportEmptyList
        Return MyBase.Channel.FulfilmentDespatchImportEmptyList(strDealerCode)
    End Function
    
    Public Function FulfilmentDespatchImportEmptyListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FulfilmentDespatchImportEmptyListAsync
        Return MyBase.Channel.FulfilmentDespatchImportEmptyListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' ProcessFulfillmentDespatchOrders and its UBL and WithoutEbusinessProcess variants share one
    ''' argument list, in this order: ds, EmployeeID, SiteID, workSatationID, ShiftID,
    ''' strDealerCode. Four of these are Integers, so swapping SiteID and ShiftID still compiles
    ''' under Option Strict and is sent unchanged. Argument order therefore has to be kept by hand.
    ''' </summary>
    Public Function ProcessFulfillmentDespatchOrders(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ProcessFulfillmentDespatchOrders
        Return MyBase.Channel.ProcessFulfillmentDespatchOrders(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the Async form of the DataSet despatch call, with the same positional argument list.
    ''' The returned Task is the channel's own, handed back without awaiting.
    ''' </summary>
    Public Function ProcessFulfillmentDespatchOrdersAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ProcessFulfillmentDespatchOrdersAsync
        Return MyBase.Channel.ProcessFulfillmentDespatchOrdersAsync(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same six arguments as ProcessFulfillmentDespatchOrders, but the reply is a single
    ''' String rather than a DataSet. The string is returned exactly as received and is not parsed
    ''' here.
    ''' </summary>
    Public Function ProcessFulfillmentDespatchOrdersUBL(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As String Implements wsMainSoap.ProcessFulfillmentDespatchOrdersUBL
        Return MyBase.Channel.ProcessFulfillmentDespatchOrdersUBL(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a Task of String, so awaiting code gets the raw reply text. No conversion to a
    ''' DataSet happens on this side.
    ''' </summary>
    Public Function ProcessFulfillmentDespatchOrdersUBLAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of String) Implements wsMainSoap.ProcessFulfillmentDespatchOrdersUBLAsync
        Return MyBase.Channel.ProcessFulfillmentDespatchOrdersUBLAsync(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same six positional arguments and returns a DataSet. Which of the three despatch
    ''' variants runs is decided only by which method the caller invokes, because nothing here
    ''' inspects ds to choose.
    ''' </summary>
    Public Function ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcess(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcess
        Return MyBase.Channel.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcess(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode)
    End Function
    
    Public Function ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessAsync
        Return MyBase.Channel.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessAsync(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The client gives a zero or negative intFulfilmentSaleRuleID no special meaning and sends it
    ''' unchanged, together with the dealer code.
    ''' </summary>
    Public Function FulfilmentSaleRuleList(ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FulfilmentSaleRuleList
        Return MyBase.Channel.FulfilmentSaleRuleList(intFulfilmentSaleRuleID, strDealerCode)
    End Function
    
    Public Function FulfilmentSaleRuleListAsync(ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FulfilmentSaleRuleListAsync
        Return MyBase.Channel.FulfilmentSaleRuleListAsync(intFulfilmentSaleRuleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsSource is serialized into the message. Changes applied by the service come back only in
    ''' the returned DataSet, not in the caller's object.
    ''' </summary>
    Public Function FulfilmentSaleRuleUpdate(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FulfilmentSaleRuleUpdate
        Return MyBase.Channel.FulfilmentSaleRuleUpdate(dsSource, strDealerCode)
    End Function
    
    Public Function FulfilmentSaleRuleUpdateAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FulfilmentSaleRuleUpdateAsync
        Return MyBase.Channel.FulfilmentSaleRuleUpdateAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a detail ID and then a parent rule ID, both Integers, so swapping them compiles and is
    ''' sent unchanged. The Implements clause ties this method to the contract member of the same
    ''' name, so renaming either side alone stops the class compiling.
    ''' </summary>
    Public Function FulfilmentSaleRuleDatailList(ByVal intFulfilmentSaleRuleDetailID As Integer, ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FulfilmentSaleRuleDatailList
        Return MyBase.Channel.FulfilmentSaleRuleDatailList(intFulfilmentSaleRuleDetailID, intFulfilmentSaleRuleID, strDealerCode)
    End Function
    
    Public Function FulfilmentSaleRuleDatailListAsync(ByVal intFulfilmentSaleRuleDetailID As Integer, ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FulfilmentSaleRuleDatailListAsync
        Return MyBase.Channel.FulfilmentSaleRuleDatailListAsync(intFulfilmentSaleRuleDetailID, intFulfilmentSaleRuleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Like the other save and insert calls, the DataSet goes out by value. Any keys or values the
    ''' service assigns are visible only in the returned DataSet.
    ''' </summary>
    Public Function FulfilmentSaleRuleDatailInsert(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FulfilmentSaleRuleDatailInsert
        Return MyBase.Channel.FulfilmentSaleRuleDatailInsert(dsSource, strDealerCode)
    End Function
    
    Public Function FulfilmentSaleRuleDatailInsertAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FulfilmentSaleRuleDatailInsertAsync
        Return MyBase.Channel.FulfilmentSaleRuleDatailInsertAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the only input. The returned DataSet is passed back as received, with no
    ''' filtering on the client.
    ''' </summary>
    Public Function FulfilmentSaleRuleActiveList(ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FulfilmentSaleRuleActiveList
        Return MyBase.Channel.FulfilmentSaleRuleActiveList(strDealerCode)
    End Function
    
    Public Function FulfilmentSaleRuleActiveListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FulfilmentSaleRuleActiveListAsync
        Return MyBase.Channel.FulfilmentSaleRuleActiveListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The dealer code is the single argument. The DataSet reply is handed back unchanged, and each
    ''' call goes to the service again.
    ''' </summary>
    Public Function URUProfileRuleList(ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.URUProfileRuleList
        Return MyBase.Channel.URUProfileRuleList(strDealerCode)
    End Function
    
    Public Function URUProfileRuleListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.URUProfileRuleListAsync
        Return MyBase.Channel.URUProfileRuleListAsync(strDealerCode)
    End Function
    
    Public Function URUConnectionTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.URUConnectionTypeList
        Return MyBase.Channel.URUConnectionTypeList(strDealerCode)
    End Function
    
    Public Function URUConnectionTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.URUConnectionTypeListAsync
        Return MyBase.Channel.URUConnectionTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsChanges is sent by value like the other saves. Read the outcome from the returned DataSet
    ''' rather than from the one passed in.
    ''' </summary>
    Public Function URUProfileRuleSetupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.URUProfileRuleSetupSave
        Return MyBase.Channel.URUProfileRuleSetupSave(dsChanges, strDealerCode)
    End Function
    
    Public Function URUProfileRuleSetupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.URUProfileRuleSetupSaveAsync
        Return MyBase.Channel.URUProfileRuleSetupSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iMonth and iYear are plain Integers forwarded unchanged. For example, iMonth = 13 with iYear
    ''' = 0 is not rejected here and reaches the service as is, so any range check belongs to the
    ''' caller.
    ''' </summary>
    Public Function CommissionAccountableReport(ByVal iMonth As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CommissionAccountableReport
        Return MyBase.Channel.CommissionAccountableReport(iMonth, iYear, strDealerCode)
    End Function
    
    Public Function CommissionAccountableReportAsync(ByVal iMonth As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CommissionAccountableReportAsync
        Return MyBase.Channel.CommissionAccountableReportAsync(iMonth, iYear, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns only the Boolean the service sends. bPaymentCardTable is forwarded as given, and
    ''' strCardNumber goes into the message untouched, with no trimming or reformatting by this
    ''' method.
    ''' </summary>
    Public Function CheckCardNumberExistency(ByVal strCardNumber As String, ByVal bPaymentCardTable As Boolean, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.CheckCardNumberExistency
        Return MyBase.Channel.CheckCardNumberExistency(strCardNumber, bPaymentCardTable, strDealerCode)
    End Function
    
    Public Function CheckCardNumberExistencyAsync(ByVal strCardNumber As String, ByVal bPaymentCardTable As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.CheckCardNumberExistencyAsync
        Return MyBase.Channel.CheckCardNumberExistencyAsync(strCardNumber, bPaymentCardTable, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes six positional arguments. CreditCardNumberAccessLogID, CustomerID and EmployeeID are
    ''' all Integers, so a swap among them compiles. The Boolean reply is returned exactly as the
    ''' service sends it.
    ''' </summary>
    Public Function SaveCardNumberAccessLog(ByVal CreditCardNumberAccessLogID As Integer, ByVal CustomerID As Integer, ByVal CreditCardNumber As String, ByVal AccessFor As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.SaveCardNumberAccessLog
        Return MyBase.Channel.SaveCardNumberAccessLog(CreditCardNumberAccessLogID, CustomerID, CreditCardNumber, AccessFor, EmployeeID, strDealerCode)
    End Function
    
    Public Function SaveCardNumberAccessLogAsync(ByVal CreditCardNumberAccessLogID As Integer, ByVal CustomerID As Integer, ByVal CreditCardNumber As String, ByVal AccessFor As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.SaveCardNumberAccessLogAsync
        Return MyBase.Channel.SaveCardNumberAccessLogAsync(CreditCardNumberAccessLogID, CustomerID, CreditCardNumber, AccessFor, EmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes seven arguments in fixed order. The returned DataSet is passed back without any
    ''' masking or filtering on the client, so whatever effect bAllowViewWholeCardNumber has must
    ''' already be present in the reply.
    ''' </summary>
    Public Function CreditCardAccessLogList(ByVal strCustomerName As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EmployeeID As Integer, ByVal strCardNumber As String, ByVal bAllowViewWholeCardNumber As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CreditCardAccessLogList
        Return MyBase.Channel.CreditCardAccessLogList(strCustomerName, DateFrom, DateTo, EmployeeID, strCardNumber, bAllowViewWholeCardNumber, strDealerCode)
    End Function
    
    Public Function CreditCardAccessLogListAsync(ByVal strCustomerName As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EmployeeID As Integer, ByVal strCardNumber As String, ByVal bAllowViewWholeCardNumber As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CreditCardAccessLogListAsync
        Return MyBase.Channel.CreditCardAccessLogListAsync(strCustomerName, DateFrom, DateTo, EmployeeID, strCardNumber, bAllowViewWholeCardNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Employee and Product are both Strings and DateFrom and DateTo are both Dates, so either pair
    ''' can be swapped without a compile error. The values are sent unchanged.
    ''' </summary>
    Public Function ReturnsDetailList(ByVal Employee As String, ByVal Product As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ReturnsDetailList
        Return MyBase.Channel.ReturnsDetailList(Employee, Product, DateFrom, DateTo, strDealerCode)
    End Function
    
    Public Function ReturnsDetailListAsync(ByVal Employee As String, ByVal Product As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ReturnsDetailListAsync
        Return MyBase.Channel.ReturnsDetailListAsync(Employee, Product, DateFrom, DateTo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strSearchString is forwarded as typed. The client does not trim it or reject an empty
    ''' string.
    ''' </summary>
    Public Function CustomerSearchAll(ByVal strSearchString As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.CustomerSearchAll
        Return MyBase.Channel.CustomerSearchAll(strSearchString, strDealerCode)
    End Function
    
    Public Function CustomerSearchAllAsync(ByVal strSearchString As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.CustomerSearchAllAsync
        Return MyBase.Channel.CustomerSearchAllAsync(strSearchString, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The allocation changes travel by value. The service's result is available only in the
    ''' returned DataSet.
    ''' </summary>
    Public Function PaymentAllocationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.PaymentAllocationSave
        Return MyBase.Channel.PaymentAllocationSave(dsChanges, strDealerCode)
    End Function
    
    Public Function PaymentAllocationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.PaymentAllocationSaveAsync
        Return MyBase.Channel.PaymentAllocationSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns an Integer, not a Boolean. The value is handed back unchanged, and this class
    ''' assigns no meaning to any particular number.
    ''' </summary>
    Public Function CheckCalriTroFileStoreExists(ByVal strDealerCode As String) As Integer Implements wsMainSoap.CheckCalriTroFileStoreExists
        Return MyBase.Channel.CheckCalriTroFileStoreExists(strDealerCode)
    End Function
    
    Public Function CheckCalriTroFileStoreExistsAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements wsMainSoap.CheckCalriTroFileStoreExistsAsync
        Return MyBase.Channel.CheckCalriTroFileStoreExistsAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends both an ID and a name filter in the same request. The client does not prefer one over
    ''' the other or drop either when it is zero or empty.
    ''' </summary>
    Public Function FileStoreSettingsList(ByVal iFileStoreSettingsID As Integer, ByVal strFileStoreSettingsName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FileStoreSettingsList
        Return MyBase.Channel.FileStoreSettingsList(iFileStoreSettingsID, strFileStoreSettingsName, strDealerCode)
    End Function
    
    Public Function FileStoreSettingsListAsync(ByVal iFileStoreSettingsID As Integer, ByVal strFileStoreSettingsName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FileStoreSettingsListAsync
        Return MyBase.Channel.FileStoreSettingsListAsync(iFileStoreSettingsID, strFileStoreSettingsName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes eleven positional arguments. Seven are Strings, from strCategoryName through
    ''' strDealerCode, so mixing up any two of them compiles and silently sends the wrong values.
    ''' blnEnable and bRunNow are separate adjacent Booleans with the same hazard.
    ''' </summary>
    Public Function SaveCustomerCommunicationHistoryFileStoreJob(ByVal jobStartTime As Date, ByVal iEmployeeID As Integer, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strCategoryName As String, ByVal strJobName As String, ByVal strDescription As String, ByVal strStepName As String, ByVal strCommand As String, ByVal strScheduleName As String, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.SaveCustomerCommunicationHistoryFileStoreJob
        ' The argument list continues after the underscore. strScheduleName and strDealerCode are
        ' the last two and must stay in that order to match the contract signature.
        Return MyBase.Channel.SaveCustomerCommunicationHistoryFileStoreJob(jobStartTime, iEmployeeID, blnEnable, bRunNow, strCategoryName, strJobName, strDescription, strStepName, strCommand _
                    , strScheduleName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Async form has the same eleven arguments in the same order. The Task of Boolean comes
    ''' straight from the channel.
    ''' </summary>
    Public Function SaveCustomerCommunicationHistoryFileStoreJobAsync(ByVal jobStartTime As Date, ByVal iEmployeeID As Integer, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strCategoryName As String, ByVal strJobName As String, ByVal strDescription As String, ByVal strStepName As String, ByVal strCommand As String, ByVal strScheduleName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.SaveCustomerCommunicationHistoryFileStoreJobAsync
        Return MyBase.Channel.SaveCustomerCommunicationHistoryFileStoreJobAsync(jobStartTime, iEmployeeID, blnEnable, bRunNow, strCategoryName, strJobName, strDescription, strStepName, strCommand _
                        , strScheduleName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The settings changes go out by value. Use the returned DataSet to see what the service
    ''' stored.
    ''' </summary>
    Public Function FileStoreSettingsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.FileStoreSettingsSave
        Return MyBase.Channel.FileStoreSettingsSave(dsChanges, strDealerCode)
    End Function
    
    Public Function FileStoreSettingsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.FileStoreSettingsSaveAsync
        Return MyBase.Channel.FileStoreSettingsSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes nine arguments: four Integers, a String in second place, a Date, two Booleans, then
    ''' the dealer code. bActiveProductsOnly and bShowHistory are adjacent, so swapping them
    ''' compiles and changes which flag the service receives.
    ''' </summary>
    Public Function ProductStaffCommissionList(ByVal iProductStaffCommissionID As Integer, ByVal iProductID As Integer, ByVal strProductFreeTextSearch As String, ByVal iProductDepartmentID As Integer, ByVal iProductCategoryID As Integer, ByVal dtEffectiveDateAsAt As Date, ByVal bActiveProductsOnly As Boolean, ByVal bShowHistory As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ProductStaffCommissionList
        Return MyBase.Channel.ProductStaffCommissionList(iProductStaffCommissionID, iProductID, strProductFreeTextSearch, iProductDepartmentID, iProductCategoryID, dtEffectiveDateAsAt, bActiveProductsOnly, bShowHistory, _
                    strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same nine-argument order as the synchronous list. The Task is returned without awaiting.
    ''' </summary>
    Public Function ProductStaffCommissionListAsync(ByVal iProductStaffCommissionID As Integer, ByVal iProductID As Integer, ByVal strProductFreeTextSearch As String, ByVal iProductDepartmentID As Integer, ByVal iProductCategoryID As Integer, ByVal dtEffectiveDateAsAt As Date, ByVal bActiveProductsOnly As Boolean, ByVal bShowHistory As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ProductStaffCommissionListAsync
        Return MyBase.Channel.ProductStaffCommissionListAsync(iProductStaffCommissionID, iProductID, strProductFreeTextSearch, iProductDepartmentID, iProductCategoryID, dtEffectiveDateAsAt, bActiveProductsOnly, bShowHistory, _
                    strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsSource is serialized into the request. The caller's DataSet is not updated by the service.
    ''' </summary>
    Public Function ProductStaffCommissionSave(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.ProductStaffCommissionSave
        Return MyBase.Channel.ProductStaffCommissionSave(dsSource, strDealerCode)
    End Function
    
    Public Function ProductStaffCommissionSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ProductStaffCommissionSaveAsync
        Return MyBase.Channel.ProductStaffCommissionSaveAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' HandsetTariffStaffCommissionID, HandsetID and TariffID are three adjacent Integers sent
    ''' unchanged. EffectiveDateAsAt is forwarded even if the caller leaves it at Date's default
    ''' value, DateTime.MinValue.
    ''' </summary>
    Public Function HandsetTariffStaffCommissionList(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDateAsAt As Date, ByVal bShowHistory As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.HandsetTariffStaffCommissionList
        Return MyBase.Channel.HandsetTariffStaffCommissionList(HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectiveDateAsAt, bShowHistory, _
                    strDealerCode)
    End Function
    
    Public Function HandsetTariffStaffCommissionListAsync(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDateAsAt As Date, ByVal bShowHistory As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.HandsetTariffStaffCommissionListAsync
        Return MyBase.Channel.HandsetTariffStaffCommissionListAsync(HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectiveDateAsAt, bShowHistory, _
                    strDealerCode)
    End Function
    
    ''' <summary>
    ''' Here bShowHistory comes before bActiveProductsOnly, the reverse of
    ''' ProductStaffCommissionList. Copying a call between the two methods therefore needs the
    ''' Booleans reordered.
    ''' </summary>
    Public Function HandsetTariffStaffCommissionDetailList(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.HandsetTariffStaffCommissionDetailList
        Return MyBase.Channel.HandsetTariffStaffCommissionDetailList(HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, _
                    strDealerCode)
    End Function
    
    Public Function HandsetTariffStaffCommissionDetailListAsync(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.HandsetTariffStaffCommissionDetailListAsync
        Return MyBase.Channel.HandsetTariffStaffCommissionDetailListAsync(HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, _
                    strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet by value. The saved state is returned as a new DataSet.
    ''' </summary>
    Public Function HandsetTariffStaffCommissionSave(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.HandsetTariffStaffCommissionSave
        Return MyBase.Channel.HandsetTariffStaffCommissionSave(dsSource, strDealerCode)
    End Function
    
    Public Function HandsetTariffStaffCommissionSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.HandsetTariffStaffCommissionSaveAsync
        Return MyBase.Channel.HandsetTariffStaffCommissionSaveAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the request-message form of StaffCommissionDetailList. EditorBrowsableState.Advanced
    ''' hides it from default IntelliSense lists, so callers normally see the plain overload
    ''' instead. This form is the actual interface implementation and forwards the whole request
    ''' object to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function StaffCommissionDetailList(ByVal request As EmailReaderService.ws.StaffCommissionDetailListRequest) As EmailReaderService.ws.StaffCommissionDetailListResponse Implements EmailReaderService.ws.wsMainSoap.StaffCommissionDetailList
        Return MyBase.Channel.StaffCommissionDetailList(request)
    End Function
    
    ''' <summary>
    ''' Of all the calls shown, only the StaffCommissionDetail operations carry
    ''' cCalritroAuthentication, and it travels inside the request message. Every other call
    ''' here passes only the dealer code, so those two values cannot be swapped between call
    ''' styles.
    ''' </summary>
    Public Function StaffCommissionDetailList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal StaffCommissionDetailID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal InvoiceDetailID As Integer, ByVal ConnectionComponentID As Integer, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal InvoiceDateFrom As Date, ByVal InvoiceDateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet
        ' Each parameter is copied into the matching request field one by one. A request field not
        ' set here would be sent with its default value.
        Dim inValue As EmailReaderService.ws.StaffCommissionDetailListRequest = New EmailReaderService.ws.StaffCommissionDetailListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.StaffCommissionDetailID = StaffCommissionDetailID
        inValue.SaleOrderID = SaleOrderID
        inValue.InvoiceID = InvoiceID
        inValue.ConnectionID = ConnectionID
        inValue.InvoiceDetailID = InvoiceDetailID
        inValue.ConnectionComponentID = ConnectionComponentID
        inValue.SaleDateFrom = SaleDateFrom
        inValue.SaleDateTo = SaleDateTo
        inValue.InvoiceDateFrom = InvoiceDateFrom
        inValue.InvoiceDateTo = InvoiceDateTo
        inValue.strDealerCode = strDealerCode
        ' The call goes through CType(Me, wsMainSoap) so that the compiler picks the interface
        ' member taking the request message, not this same-named overload. The interface then
        ' dispatches to the Implements method above, which forwards to the channel.
        Dim retVal As EmailReaderService.ws.StaffCommissionDetailListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).StaffCommissionDetailList(inValue)
        ' Only StaffCommissionDetailListResult is returned. Any other field on the response is
        ' dropped by this overload, so callers that need it must use the request-message form.
        Return retVal.StaffCommissionDetailListResult
    End Function
    
    ''' <summary>
    ''' This is the advanced Async form that takes the request message. It returns the channel's
    ''' Task of the whole response, unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function StaffCommissionDetailListAsync(ByVal request As EmailReaderService.ws.StaffCommissionDetailListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.StaffCommissionDetailListResponse) Implements EmailReaderService.ws.wsMainSoap.StaffCommissionDetailListAsync
        Return MyBase.Channel.StaffCommissionDetailListAsync(request)
    End Function
    
    ''' <summary>
    ''' This plain Async overload builds the same request as the synchronous one. It returns the
    ''' Task of the whole response, not the DataSet, so after awaiting, the caller reads
    ''' StaffCommissionDetailListResult itself.
    ''' </summary>
    Public Function StaffCommissionDetailListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal StaffCommissionDetailID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal InvoiceDetailID As Integer, ByVal ConnectionComponentID As Integer, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal InvoiceDateFrom As Date, ByVal InvoiceDateTo As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.StaffCommissionDetailListResponse)
        Dim inValue As EmailReaderService.ws.StaffCommissionDetailListRequest = New EmailReaderService.ws.StaffCommissionDetailListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.StaffCommissionDetailID = StaffCommissionDetailID
        inValue.SaleOrderID = SaleOrderID
        inValue.InvoiceID = InvoiceID
        inValue.ConnectionID = ConnectionID
        inValue.InvoiceDetailID = InvoiceDetailID
        inValue.ConnectionComponentID = ConnectionComponentID
        inValue.SaleDateFrom = SaleDateFrom
        inValue.SaleDateTo = SaleDateTo
        inValue.InvoiceDateFrom = InvoiceDateFrom
        inValue.InvoiceDateTo = InvoiceDateTo
        inValue.strDealerCode = strDealerCode
        ' The request is built before this line, but the reply, and any failure, is observed only
        ' through the returned Task, which is not awaited here.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).StaffCommissionDetailListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the request-message form of StaffCommissionDetailSave. It is hidden from default
    ''' IntelliSense and forwards the request to the channel as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function StaffCommissionDetailSave(ByVal request As EmailReaderService.ws.StaffCommissionDetailSaveRequest) As EmailReaderService.ws.StaffCommissionDetailSaveResponse Implements EmailReaderService.ws.wsMainSoap.StaffCommissionDetailSave
        Return MyBase.Channel.StaffCommissionDetailSave(request)
    End Function
    
    ''' <summary>
    ''' Wraps the authentication object, dsSource and the dealer code in a
    ''' StaffCommissionDetailSaveRequest. dsSource is serialized into the message, so the caller's
    ''' DataSet is not updated, and the saved state comes back only as the returned DataSet.
    ''' </summary>
    Public Function StaffCommissionDetailSave(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.StaffCommissionDetailSaveRequest = New EmailReaderService.ws.StaffCommissionDetailSaveRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsSource = dsSource
        inValue.strDealerCode = strDealerCode
        ' Casting to the interface selects the request-message implementation instead of recursing
        ' into this overload, which has the same name.
        Dim retVal As EmailReaderService.ws.StaffCommissionDetailSaveResponse = CType(Me,EmailReaderService.ws.wsMainSoap).StaffCommissionDetailSave(inValue)
        ' Unwraps just the result field from the response and discards the response wrapper.
        Return retVal.StaffCommissionDetailSaveResult
    End Function
    
    ''' <summary>
    ''' This is the advanced Async form. The request object goes to the channel untouched and the
    ''' channel's Task is returned.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function StaffCommissionDetailSaveAsync(ByVal request As EmailReaderService.ws.StaffCommissionDetailSaveRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.StaffCommissionDetailSaveResponse) Implements EmailReaderService.ws.wsMainSoap.StaffCommissionDetailSaveAsync
        Return MyBase.Channel.StaffCommissionDetailSaveAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the whole StaffCommissionDetailSaveResponse. Awaiting code must read
    ''' StaffCommissionDetailSaveResult from it, unlike the synchronous overload, which unwraps that
    ''' field.
    ''' </summary>
    Public Function StaffCommissionDetailSaveAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.StaffCommissionDetailSaveResponse)
        Dim inValue As EmailReaderService.ws.StaffCommissionDetailSaveRequest = New EmailReaderService.ws.StaffCommissionDetailSaveRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsSource = dsSource
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).StaffCommissionDetailSaveAsync(inValue)
    End Function
    
    ''' <summary>
    ''' iEmployeeID and iLogedInEmployeeID are adjacent Integers passed separately. The client
    ''' neither compares nor defaults either one, and iViewMode is sent as any number given.
    ''' </summary>
    Public Function StaffCommissionGPBreakDownReport(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iViewMode As Integer, ByVal iEmployeeID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.StaffCommissionGPBreakDownReport
        Return MyBase.Channel.StaffCommissionGPBreakDownReport(dtFromDate, dtToDate, iViewMode, iEmployeeID, iLogedInEmployeeID, iProductID, strDealerCode)
    End Function
    
    Public Function StaffCommissionGPBreakDownReportAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iViewMode As Integer, ByVal iEmployeeID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.StaffCommissionGPBreakDownReportAsync
        Return MyBase.Channel.StaffCommissionGPBreakDownReportAsync(dtFromDate, dtToDate, iViewMode, iEmployeeID, iLogedInEmployeeID, iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the request-message form of CalculateSaleOrderStaffCommission. The request and the
    ''' response each carry both DataTables, so the tables go out in the message and come back in
    ''' the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CalculateSaleOrderStaffCommission(ByVal request As EmailReaderService.ws.CalculateSaleOrderStaffCommissionRequest) As EmailReaderService.ws.CalculateSaleOrderStaffCommissionResponse Implements EmailReaderService.ws.wsMainSoap.CalculateSaleOrderStaffCommission
        Return MyBase.Channel.CalculateSaleOrderStaffCommission(request)
    End Function
    
    ''' <summary>
    ''' The two DataTables are ByRef because the operation returns them again in the response. After
    ''' the call, the caller's variables point to the tables from the reply, not the ones passed in.
    ''' For example, if dtDetail held three rows and the reply's table holds four, dtDetail refers
    ''' to the four-row table afterwards.
    ''' </summary>
    Public Function CalculateSaleOrderStaffCommission(ByRef dtSaleOrderDetail As System.Data.DataTable, ByRef dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal strDealerCode As String) As Decimal
        Dim inValue As EmailReaderService.ws.CalculateSaleOrderStaffCommissionRequest = New EmailReaderService.ws.CalculateSaleOrderStaffCommissionRequest()
        inValue.dtSaleOrderDetail = dtSaleOrderDetail
        inValue.dtConnectionComponent = dtConnectionComponent
        inValue.SaleDate = SaleDate
        inValue.bUpdateDataTable = bUpdateDataTable
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface so the request-message implementation is used. If this call
        ' throws, the two assignments below never run and both caller variables keep their
        ' original tables.
        Dim retVal As EmailReaderService.ws.CalculateSaleOrderStaffCommissionResponse = CType(Me,EmailReaderService.ws.wsMainSoap).CalculateSaleOrderStaffCommission(inValue)
        ' Reassignment is unconditional. If the response carries Nothing for a table, the caller's
        ' variable becomes Nothing too, so callers should check it after the call.
        dtSaleOrderDetail = retVal.dtSaleOrderDetail
        dtConnectionComponent = retVal.dtConnectionComponent
        ' The Decimal result is returned only after both tables have been written back to the
        ' caller's variables.
        Return retVal.CalculateSaleOrderStaffCommissionResult
    End Function
    
    ''' <summary>
    ''' The Async form takes only the request message and returns the whole response. The updated
    ''' tables are read from its dtSaleOrderDetail and dtConnectionComponent fields, not from ByRef
    ''' variables.
    ''' </summary>
    Public Function CalculateSaleOrderStaffCommissionAsync(ByVal request As EmailReaderService.ws.CalculateSaleOrderStaffCommissionRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CalculateSaleOrderStaffCommissionResponse) Implements EmailReaderService.ws.wsMainSoap.CalculateSaleOrderStaffCommissionAsync
        Return MyBase.Channel.CalculateSaleOrderStaffCommissionAsync(request)
    End Function
    
    ''' <summary>
    ''' UserName and Password are placed in the message exactly as passed. The Boolean reply is not
    ''' cached, so every check is a separate round trip.
    ''' </summary>
    Public Function UserAuthenticate(ByVal UserName As String, ByVal Password As String, ByVal strDealerCode As String) As Boolean Implements wsMainSoap.UserAuthenticate
        Return MyBase.Channel.UserAuthenticate(UserName, Password, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Async form returns the channel's Task of Boolean directly, with nothing awaited or
    ''' stored in this class.
    ''' </summary>
    Public Function UserAuthenticateAsync(ByVal UserName As String, ByVal Password As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements wsMainSoap.UserAuthenticateAsync
        Return MyBase.Channel.UserAuthenticateAsync(UserName, Password, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iChannelID is an ordinary Integer argument and has nothing to do with MyBase.Channel, the
    ''' WCF channel the call is sent on. iChannelID, iNetworkID, iSiteID and iGroupBy are four
    ''' adjacent Integers, so their order must be kept by hand.
    ''' </summary>
    Public Function GPbyTariffCategoryReport(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iChannelID As Integer, ByVal iNetworkID As Integer, ByVal iSiteID As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.GPbyTariffCategoryReport
        Return MyBase.Channel.GPbyTariffCategoryReport(dtFromDate, dtToDate, iChannelID, iNetworkID, iSiteID, iGroupBy, strDealerCode)
    End Function
    
    Public Function GPbyTariffCategoryReportAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iChannelID As Integer, ByVal iNetworkID As Integer, ByVal iSiteID As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.GPbyTariffCategoryReportAsync
        Return MyBase.Channel.GPbyTariffCategoryReportAsync(dtFromDate, dtToDate, iChannelID, iNetworkID, iSiteID, iGroupBy, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The import-field methods name the dealer parameter dealerCode rather than strDealerCode. It
    ''' is still the last argument and is forwarded the same way.
    ''' </summary>
    Public Function ImportFieldList(ByVal datatype As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements wsMainSoap.ImportFieldList
        Return MyBase.Channel.ImportFieldList(datatype, dealerCode)
    End Function
    
    Public Function ImportFieldListAsync(ByVal datatype As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ImportFieldListAsync
        Return MyBase.Channel.ImportFieldListAsync(datatype, dealerCode)
    End Function
    
    Public Function ImportFieldConfigurationList(ByVal datatype As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements wsMainSoap.ImportFieldConfigurationList
        Return MyBase.Channel.ImportFieldConfigurationList(datatype, dealerCode)
    End Function
    
    Public Function ImportFieldConfigurationListAsync(ByVal datatype As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ImportFieldConfigurationListAsync
        Return MyBase.Channel.ImportFieldConfigurationListAsync(datatype, dealerCode)
    End Function
    
    ''' <summary>
    ''' configID is sent unchanged. The client gives zero or negative values no special handling.
    ''' </summary>
    Public Function ImportFieldMappingGet(ByVal configID As Integer, ByVal dealerCode As String) As System.Data.DataSet Implements wsMainSoap.ImportFieldMappingGet
        Return MyBase.Channel.ImportFieldMappingGet(configID, dealerCode)
    End Function
    
    Public Function ImportFieldMappingGetAsync(ByVal configID As Integer, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements wsMainSoap.ImportFieldMappingGetAsync
        Return MyBase.Channel.ImportFieldMappingGetAsync(configID, dealerCode)
    End Function
    
    ''' <summary>
    ''' Returns an Integer reply rather than a DataSet. The number is passed back as received, and
    ''' the DataSet argument is sent by value.
    ''' </summary>
    Public Function ImportFieldMappingSave(ByVal ds As System.Data.DataSet, ByVal dealerCode As String) As Integer Implements wsMainSoap.ImportFieldMappingSave
        Return MyBase.Channel.ImportFieldMappingSave(ds, dealerCode)
    End Function
    
    Public Function ImportFieldMappingSaveAsync(ByVal ds As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements wsMainSoap.ImportFieldMappingSaveAsync
        Return MyBase.Channel.ImportFieldMappingSaveAsync(ds, dealerCode)
    End Function
    
    ''' <summary>
    ''' Like the mapping save, this sends ds by value and returns the service's Integer unchanged.
    ''' </summary>
    Public Function ImportFieldAuditSave(ByVal ds As System.Data.DataSet, ByVal dealerCode As String) As Integer Implements wsMainSoap.ImportFieldAuditSave
        Return MyBase.Channel.ImportFieldAuditSave(ds, dealerCode)
    End Function
    
    Public Function ImportFieldAuditSaveAsync(ByVal ds As System.Data.DataSet, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements wsMainSoap.ImportFieldAuditSaveAsync
        Return MyBase.Channel.ImportFieldAuditSaveAsync(ds, dealerCode)
    End Function
    
    ''' <summary>
    ''' This is the request-message form of ImportAndSaveCustmorAddress. It is hidden from default
    ''' IntelliSense and forwards the request object to the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportAndSaveCustmorAddress(ByVal request As EmailReaderService.ws.ImportAndSaveCustmorAddressRequest) As EmailReaderService.ws.ImportAndSaveCustmorAddressResponse Implements EmailReaderService.ws.wsMainSoap.ImportAndSaveCustmorAddress
        Return MyBase.Channel.ImportAndSaveCustmorAddress(request)
    End Function
    
    ''' <summary>
    ''' data is a Byte array stored in the request and serialized when the message is sent. Once the
    ''' call returns, changing the array has no effect on what the service received.
    ''' </summary>
    Public Function ImportAndSaveCustmorAddress(ByVal customerID As Integer, ByVal customerTypeID As Integer, ByVal data() As Byte, ByVal dealerCode As String) As Integer
        Dim inValue As EmailReaderService.ws.ImportAndSaveCustmorAddressRequest = New EmailReaderService.ws.ImportAndSaveCustmorAddressRequest()
        inValue.customerID = customerID
        inValue.customerTypeID = customerTypeID
        inValue.data = data
        inValue.dealerCode = dealerCode
        ' The call goes through the interface so that the request-message implementation above
        ' handles it instead of this overload.
        Dim retVal As EmailReaderService.ws.ImportAndSaveCustmorAddressResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ImportAndSaveCustmorAddress(inValue)
        ' Returns only ImportAndSaveCustmorAddressResult, an Integer, from the response.
        Return retVal.ImportAndSaveCustmorAddressResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ImportAndSaveCustmorAddressAsync(ByVal request As EmailReaderService.ws.ImportAndSaveCustmorAddressRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ImportAndSaveCustmorAddressResponse) Implements EmailReaderService.ws.wsMainSoap.ImportAndSaveCustmorAddressAsync
        Return MyBase.Channel.ImportAndSaveCustmorAddressAsync(request)
    End Function
    
    ''' <summary>
    ''' This plain Async overload returns the Task of the whole ImportAndSaveCustmorAddressResponse.
    ''' After awaiting, the caller reads ImportAndSaveCustmorAddressResult itself.
    ''' </summary>
    Public Function ImportAndSaveCustmorAddressAsync(ByVal customerID As Integer, ByVal customerTypeID As Integer, ByVal data() As Byte, ByVal dealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ImportAndSaveCustmorAddressResponse)
        Dim inValue As EmailReaderService.ws.ImportAndSaveCustmorAddressRequest = New EmailReaderService.ws.ImportAndSaveCustmorAddressRequest()
        inValue.customerID = customerID
        inValue.customerTypeID = customerTypeID
        inValue.data = data
        inValue.dealerCode = dealerCode
        ' The Task is handed back without awaiting, so the request is built now and the reply is
        ' observed through the Task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ImportAndSaveCustmorAddressAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The request and response types are named ProductDepartmentList and ProductDepartmentList1
    ''' rather than after DepartmentList. Search for those names when tracing this message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DepartmentList(ByVal request As EmailReaderService.ws.ProductDepartmentList) As EmailReaderService.ws.ProductDepartmentList1 Implements EmailReaderService.ws.wsMainSoap.DepartmentList
        Return MyBase.Channel.DepartmentList(request)
    End Function
    
    ''' <summary>
    ''' DepartmentID and ProductTypeID are both Integers placed into the request in that order, so
    ''' swapping them at the call site compiles and is sent unchanged.
    ''' </summary>
    Public Function DepartmentList(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductDepartmentList = New EmailReaderService.ws.ProductDepartmentList()
        inValue.DepartmentID = DepartmentID
        inValue.ProductTypeID = ProductTypeID
        inValue.strDealerCode = strDealerCode
        ' Casting to the interface picks the request-message DepartmentList rather than this
        ' overload. The reply comes back as a ProductDepartmentList1.
        Dim retVal As EmailReaderService.ws.ProductDepartmentList1 = CType(Me,EmailReaderService.ws.wsMainSoap).DepartmentList(inValue)
        ' The DataSet is read from ProductDepartmentListResult, a field name that differs from the
        ' method name.
        Return retVal.ProductDepartmentListResult
    End Function
    
    ''' <summary>
    ''' This is the only Async form of DepartmentList. It takes the request message and returns the
    ''' Task of ProductDepartmentList1, so callers unwrap ProductDepartmentListResult themselves
    ''' after awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DepartmentListAsync(ByVal request As EmailReaderService.ws.ProductDepartmentList) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductDepartmentList1) Implements EmailReaderService.ws.wsMainSoap.DepartmentListAsync
        Return MyBase.Channel.DepartmentListAsync(request)
    End Function
End Class
