' Gives the program one client object for calling the wsMainSoap SOAP service. The client derives
' from ClientBase, and ClientBase owns the channel that every call goes through. Almost every
' member passes its arguments unchanged to MyBase.Channel and returns the reply. Most operations
' come in two forms: a blocking one, and an Async one that hands back a Task straight away. The
' two ConcurrencyCheckGetLastUpdate overloads that take loose arguments behave differently: they
' pack those arguments into a request object and call the request-typed member through the
' interface. No member checks its input or keeps state of its own, and every operation except the
' two request-typed ones carries strDealerCode.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Imports System.Threading.Tasks



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Sends only the dealer code and returns the DataSet the service replies with. The service
    ''' decides its tables and columns, so callers should check that a table exists before indexing
    ''' rows. A service fault or a broken connection reaches the caller as an exception thrown by
    ''' the channel, not as an empty DataSet.
    ''' </summary>
    Public Function PasswordPolicyList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PasswordPolicyList
        ' MyBase.Channel is the contract proxy that ClientBase creates and opens on first use.
        ' Once the client has faulted or been closed, this line throws instead of reconnecting, so
        ' a caller must create a new client to continue.
        Return MyBase.Channel.PasswordPolicyList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task directly without awaiting it. Any exception from the round trip
    ''' therefore appears only when the caller awaits the Task or reads its Result, not when this
    ''' method returns.
    ''' </summary>
    Public Function PasswordPolicyListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PasswordPolicyListAsync
        Return MyBase.Channel.PasswordPolicyListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same shape as PasswordPolicyList: one dealer code in, one DataSet out. Nothing is
    ''' cached here, so every call is a fresh round trip to the service.
    ''' </summary>
    Public Function LicensingModelList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LicensingModelList
        Return MyBase.Channel.LicensingModelList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' While this Task is pending, the call still depends on the client. Aborting the client before
    ''' the Task finishes makes the Task fail rather than complete with data.
    ''' </summary>
    Public Function LicensingModelListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LicensingModelListAsync
        Return MyBase.Channel.LicensingModelListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends AgeGroupID ahead of the dealer code, matching the order the contract declares. The ID
    ''' goes out exactly as given, so the service, not this method, decides what zero or a negative
    ''' value selects.
    ''' </summary>
    Public Function AgeGroupList(ByVal AgeGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AgeGroupList
        Return MyBase.Channel.AgeGroupList(AgeGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Matches AgeGroupList argument for argument. Both signatures must stay in step with the
    ''' wsMainSoap members they implement, or the Implements clause stops compiling.
    ''' </summary>
    Public Function AgeGroupListAsync(ByVal AgeGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AgeGroupListAsync
        Return MyBase.Channel.AgeGroupListAsync(AgeGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes no ID, so strDealerCode is the only input that can change the reply. Any narrowing of
    ''' rows has to be done on the returned DataSet.
    ''' </summary>
    Public Function DespatchStatusList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DespatchStatusList
        Return MyBase.Channel.DespatchStatusList(strDealerCode)
    End Function
    
    Public Function DespatchStatusListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DespatchStatusListAsync
        Return MyBase.Channel.DespatchStatusListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the ID first and then the dealer code. Under Option Strict On, passing the two in the
    ''' wrong order fails to compile because String does not convert implicitly to Integer, so the
    ''' type check guards this order.
    ''' </summary>
    Public Function ContactCategoryList(ByVal ContactCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactCategoryList
        Return MyBase.Channel.ContactCategoryList(ContactCategoryID, strDealerCode)
    End Function
    
    Public Function ContactCategoryListAsync(ByVal ContactCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactCategoryListAsync
        Return MyBase.Channel.ContactCategoryListAsync(ContactCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Builds nothing locally. The returned DataSet is whatever the channel produced from the
    ''' service's reply to the ID and dealer code.
    ''' </summary>
    Public Function DemographicCategoryList(ByVal DemographicCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DemographicCategoryList
        Return MyBase.Channel.DemographicCategoryList(DemographicCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Awaiting this Task gives the same kind of DataSet that DemographicCategoryList returns for
    ''' the same arguments. Use it where the caller must not hold a thread for the whole round trip.
    ''' </summary>
    Public Function DemographicCategoryListAsync(ByVal DemographicCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DemographicCategoryListAsync
        Return MyBase.Channel.DemographicCategoryListAsync(DemographicCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Like the other dealer-code-only lookups, it sends one String. If strDealerCode is Nothing,
    ''' it is passed on unchanged, because this method does no check of its own.
    ''' </summary>
    Public Function IndustryCategoryList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.IndustryCategoryList
        Return MyBase.Channel.IndustryCategoryList(strDealerCode)
    End Function
    
    Public Function IndustryCategoryListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.IndustryCategoryListAsync
        Return MyBase.Channel.IndustryCategoryListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the dealer code alone. Any mapping from the returned rows to levels shown to a user
    ''' is left to the caller, since this method returns the raw DataSet.
    ''' </summary>
    Public Function TurnoverLevelList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TurnoverLevelList
        Return MyBase.Channel.TurnoverLevelList(strDealerCode)
    End Function
    
    Public Function TurnoverLevelListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TurnoverLevelListAsync
        Return MyBase.Channel.TurnoverLevelListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' A single-argument pass-through whose reply DataSet comes straight from the channel. Holding
    ''' the result does not keep any link to the client, so the DataSet can be used after the client
    ''' is closed.
    ''' </summary>
    Public Function EmployeeCountLevelList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeCountLevelList
        Return MyBase.Channel.EmployeeCountLevelList(strDealerCode)
    End Function
    
    Public Function EmployeeCountLevelListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeCountLevelListAsync
        Return MyBase.Channel.EmployeeCountLevelListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the dealer code and returns the reply. Repeated calls are separate requests, so two
    ''' calls can return different rows if the service's data changes between them.
    ''' </summary>
    Public Function MobilePhoneCountLevelList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MobilePhoneCountLevelList
        Return MyBase.Channel.MobilePhoneCountLevelList(strDealerCode)
    End Function
    
    Public Function MobilePhoneCountLevelListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MobilePhoneCountLevelListAsync
        Return MyBase.Channel.MobilePhoneCountLevelListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' A single-argument lookup with the same contract shape as TurnoverLevelList and
    ''' EmployeeCountLevelList. Each of these reaches its own service operation, so their replies
    ''' are not interchangeable.
    ''' </summary>
    Public Function ServiceLevelList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ServiceLevelList
        Return MyBase.Channel.ServiceLevelList(strDealerCode)
    End Function
    
    Public Function ServiceLevelListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ServiceLevelListAsync
        Return MyBase.Channel.ServiceLevelListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' iTariffProfitabilityID is declared as Integer. Under Option Strict On, a caller holding a
    ''' Long or a String must convert it explicitly before the call compiles, and a Long above
    ''' Integer.MaxValue throws OverflowException during that conversion.
    ''' </summary>
    Public Function TariffProfitabilityList(ByVal iTariffProfitabilityID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TariffProfitabilityList
        Return MyBase.Channel.TariffProfitabilityList(iTariffProfitabilityID, strDealerCode)
    End Function
    
    Public Function TariffProfitabilityListAsync(ByVal iTariffProfitabilityID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TariffProfitabilityListAsync
        Return MyBase.Channel.TariffProfitabilityListAsync(iTariffProfitabilityID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the band ID and the dealer code to the BonusBandList operation and returns its DataSet
    ''' unchanged.
    ''' </summary>
    Public Function BonusBandList(ByVal iBonusBandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BonusBandList
        Return MyBase.Channel.BonusBandList(iBonusBandID, strDealerCode)
    End Function
    
    Public Function BonusBandListAsync(ByVal iBonusBandID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BonusBandListAsync
        Return MyBase.Channel.BonusBandListAsync(iBonusBandID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same arguments as BonusBandList but implements a separate contract member. The two
    ''' calls therefore reach different service operations, and their replies need not share a table
    ''' layout.
    ''' </summary>
    Public Function BonusBandListNew(ByVal iBonusBandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BonusBandListNew
        Return MyBase.Channel.BonusBandListNew(iBonusBandID, strDealerCode)
    End Function
    
    Public Function BonusBandListNewAsync(ByVal iBonusBandID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BonusBandListNewAsync
        Return MyBase.Channel.BonusBandListNewAsync(iBonusBandID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends three Integers and then the dealer code. iWithAccountManager is an Integer, not a
    ''' Boolean, so this method passes any number through and the service decides which values it
    ''' accepts.
    ''' </summary>
    Public Function ListCustomerSharedAccountManager(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal iWithAccountManager As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCustomerSharedAccountManager
        Return MyBase.Channel.ListCustomerSharedAccountManager(iCustomerID, iEmployeeID, iWithAccountManager, strDealerCode)
    End Function
    
    Public Function ListCustomerSharedAccountManagerAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal iWithAccountManager As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCustomerSharedAccountManagerAsync
        Return MyBase.Channel.ListCustomerSharedAccountManagerAsync(iCustomerID, iEmployeeID, iWithAccountManager, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends iPremisesID and the dealer code in that order and returns the reply DataSet untouched.
    ''' </summary>
    Public Function ListPremisesType(ByVal iPremisesID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListPremisesType
        Return MyBase.Channel.ListPremisesType(iPremisesID, strDealerCode)
    End Function
    
    Public Function ListPremisesTypeAsync(ByVal iPremisesID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListPremisesTypeAsync
        Return MyBase.Channel.ListPremisesTypeAsync(iPremisesID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends both IDs together. The method does not check that iCustomerHistoryID belongs to
    ''' iCustomerID, so any such consistency rule is left to the service.
    ''' </summary>
    Public Function CustomerHistoryList(ByVal iCustomerHistoryID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerHistoryList
        Return MyBase.Channel.CustomerHistoryList(iCustomerHistoryID, iCustomerID, strDealerCode)
    End Function
    
    Public Function CustomerHistoryListAsync(ByVal iCustomerHistoryID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerHistoryListAsync
        Return MyBase.Channel.CustomerHistoryListAsync(iCustomerHistoryID, iCustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes the caller's dsChanges to the channel together with the dealer code, and returns the
    ''' DataSet the channel gives back. This method holds no reference to dsChanges once it returns.
    ''' </summary>
    Public Function CustomerHistorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerHistorySave
        Return MyBase.Channel.CustomerHistorySave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task's DataSet is the reply to the save. Until the Task completes, the caller has no
    ''' reply to read from.
    ''' </summary>
    Public Function CustomerHistorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerHistorySaveAsync
        Return MyBase.Channel.CustomerHistorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iOwnerID goes ahead of the dealer code. Nothing here limits its range, so zero and negative
    ''' IDs are sent as they are.
    ''' </summary>
    Public Function ListDealerEmail(ByVal iOwnerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListDealerEmail
        Return MyBase.Channel.ListDealerEmail(iOwnerID, strDealerCode)
    End Function
    
    Public Function ListDealerEmailAsync(ByVal iOwnerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListDealerEmailAsync
        Return MyBase.Channel.ListDealerEmailAsync(iOwnerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Looks up item statuses by ID and dealer code through the channel. The reply is returned
    ''' without any filtering.
    ''' </summary>
    Public Function ItemStatusList(ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ItemStatusList
        Return MyBase.Channel.ItemStatusList(iItemStatusID, strDealerCode)
    End Function
    
    Public Function ItemStatusListAsync(ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ItemStatusListAsync
        Return MyBase.Channel.ItemStatusListAsync(iItemStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CountryID comes before ChannelID, and both are Integers, so calling with the two swapped
    ''' still compiles. Check the order at each call site, or pass them by name with CountryID:= and
    ''' ChannelID:=.
    ''' </summary>
    Public Function ChannelCountryCardTypeList(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ChannelCountryCardTypeList
        Return MyBase.Channel.ChannelCountryCardTypeList(CountryID, ChannelID, strDealerCode)
    End Function
    
    Public Function ChannelCountryCardTypeListAsync(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ChannelCountryCardTypeListAsync
        Return MyBase.Channel.ChannelCountryCardTypeListAsync(CountryID, ChannelID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends iReconciliationStatusID and the dealer code and returns the reply DataSet.
    ''' </summary>
    Public Function ReconciliationStatusList(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReconciliationStatusList
        Return MyBase.Channel.ReconciliationStatusList(iReconciliationStatusID, strDealerCode)
    End Function
    
    Public Function ReconciliationStatusListAsync(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReconciliationStatusListAsync
        Return MyBase.Channel.ReconciliationStatusListAsync(iReconciliationStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes exactly the same arguments as ReconciliationStatusList but implements its own contract
    ''' member. It is a separate service operation, not a filter applied to the other list.
    ''' </summary>
    Public Function ReconciliationStatusDisputeList(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReconciliationStatusDisputeList
        Return MyBase.Channel.ReconciliationStatusDisputeList(iReconciliationStatusID, strDealerCode)
    End Function
    
    Public Function ReconciliationStatusDisputeListAsync(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReconciliationStatusDisputeListAsync
        Return MyBase.Channel.ReconciliationStatusDisputeListAsync(iReconciliationStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The ObjectTypeID and ObjectID pair picks what the history belongs to. Both values go out
    ''' unchecked, so a mismatched pair reaches the service as it is.
    ''' </summary>
    Public Function HistoryList(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HistoryList
        Return MyBase.Channel.HistoryList(ObjectTypeID, ObjectID, strDealerCode)
    End Function
    
    Public Function HistoryListAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HistoryListAsync
        Return MyBase.Channel.HistoryListAsync(ObjectTypeID, ObjectID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Here strSupName follows strDealerCode, so the dealer code is not the last argument as it is
    ''' in most members. Two Strings side by side still compile when swapped, so naming them at the
    ''' call site keeps them in place.
    ''' </summary>
    Public Function HistoryListForDisplay(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String, ByVal strSupName As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.HistoryListForDisplay
        Return MyBase.Channel.HistoryListForDisplay(ObjectTypeID, ObjectID, strDealerCode, strSupName)
    End Function
    
    Public Function HistoryListForDisplayAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String, ByVal strSupName As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.HistoryListForDisplayAsync
        Return MyBase.Channel.HistoryListForDisplayAsync(ObjectTypeID, ObjectID, strDealerCode, strSupName)
    End Function
    
    ''' <summary>
    ''' Sends the business type ID with the dealer code and returns the channel's reply.
    ''' </summary>
    Public Function BusinessTypeList(ByVal iBusinessTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.BusinessTypeList
        Return MyBase.Channel.BusinessTypeList(iBusinessTypeID, strDealerCode)
    End Function
    
    Public Function BusinessTypeListAsync(ByVal iBusinessTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.BusinessTypeListAsync
        Return MyBase.Channel.BusinessTypeListAsync(iBusinessTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A plain pass-through of the connection type ID and dealer code. No default is filled in here
    ''' for either argument.
    ''' </summary>
    Public Function ConnectionTypeList(ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionTypeList
        Return MyBase.Channel.ConnectionTypeList(iConnectionTypeID, strDealerCode)
    End Function
    
    Public Function ConnectionTypeListAsync(ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionTypeListAsync
        Return MyBase.Channel.ConnectionTypeListAsync(iConnectionTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ClockInMethodID lacks the i prefix used by the neighbouring ID parameters, but it is still
    ''' an Integer and is sent in the same position.
    ''' </summary>
    Public Function ClockInMethodList(ByVal ClockInMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ClockInMethodList
        Return MyBase.Channel.ClockInMethodList(ClockInMethodID, strDealerCode)
    End Function
    
    Public Function ClockInMethodListAsync(ByVal ClockInMethodID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ClockInMethodListAsync
        Return MyBase.Channel.ClockInMethodListAsync(ClockInMethodID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the employment status ID and dealer code and returns the reply.
    ''' </summary>
    Public Function EmploymentStatusList(ByVal iEmploymentStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmploymentStatusList
        Return MyBase.Channel.EmploymentStatusList(iEmploymentStatusID, strDealerCode)
    End Function
    
    Public Function EmploymentStatusListAsync(ByVal iEmploymentStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmploymentStatusListAsync
        Return MyBase.Channel.EmploymentStatusListAsync(iEmploymentStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same shape as EmploymentStatusList but reaches a different contract member.
    ''' </summary>
    Public Function EmploymentTypeList(ByVal iEmploymentTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmploymentTypeList
        Return MyBase.Channel.EmploymentTypeList(iEmploymentTypeID, strDealerCode)
    End Function
    
    Public Function EmploymentTypeListAsync(ByVal iEmploymentTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmploymentTypeListAsync
        Return MyBase.Channel.EmploymentTypeListAsync(iEmploymentTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends iTradingTypeID and the dealer code unchanged.
    ''' </summary>
    Public Function TradingTypeList(ByVal iTradingTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TradingTypeList
        Return MyBase.Channel.TradingTypeList(iTradingTypeID, strDealerCode)
    End Function
    
    Public Function TradingTypeListAsync(ByVal iTradingTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TradingTypeListAsync
        Return MyBase.Channel.TradingTypeListAsync(iTradingTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends iResidentialStatusID and the dealer code and returns whatever DataSet comes back.
    ''' </summary>
    Public Function ResidentialStatusList(ByVal iResidentialStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ResidentialStatusList
        Return MyBase.Channel.ResidentialStatusList(iResidentialStatusID, strDealerCode)
    End Function
    
    Public Function ResidentialStatusListAsync(ByVal iResidentialStatusID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ResidentialStatusListAsync
        Return MyBase.Channel.ResidentialStatusListAsync(iResidentialStatusID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the dealer code only, unlike most ID-based lookups, so the reply cannot be narrowed by
    ''' an ID at the call.
    ''' </summary>
    Public Function AcceleratorTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AcceleratorTypeList
        Return MyBase.Channel.AcceleratorTypeList(strDealerCode)
    End Function
    
    Public Function AcceleratorTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AcceleratorTypeListAsync
        Return MyBase.Channel.AcceleratorTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this member from ordinary IntelliSense lists. It takes a
    ''' ready-built request object, returns the whole response wrapper, and is the member the
    ''' interface maps ConcurrencyCheckGetLastUpdate to. The loose-argument overload below reaches
    ''' the channel through this member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConcurrencyCheckGetLastUpdate(ByVal request As EmailReaderService.ws.ConcurrencyCheckGetLastUpdateRequest) As EmailReaderService.ws.ConcurrencyCheckGetLastUpdateResponse Implements EmailReaderService.ws.wsMainSoap.ConcurrencyCheckGetLastUpdate
        Return MyBase.Channel.ConcurrencyCheckGetLastUpdate(request)
    End Function
    
    ''' <summary>
    ''' This overload is not bound to the interface. It copies the three arguments into a new
    ''' request, sends it, and returns only the Byte() result, so callers never touch the wrapper
    ''' types.
    ''' </summary>
    Public Function ConcurrencyCheckGetLastUpdate(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String) As Byte()
        ' A new request object is built on every call, so two calls made at once on the same
        ' client never share or overwrite each other's fields.
        Dim inValue As EmailReaderService.ws.ConcurrencyCheckGetLastUpdateRequest = New EmailReaderService.ws.ConcurrencyCheckGetLastUpdateRequest()
        inValue.ObjectTypeID = ObjectTypeID
        inValue.ObjectID = ObjectID
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap sends the call through the interface member, which maps to the
        ' request-typed overload above. That overload then forwards to the channel, so both paths
        ' reach the service the same way.
        Dim retVal As EmailReaderService.ws.ConcurrencyCheckGetLastUpdateResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ConcurrencyCheckGetLastUpdate(inValue)
        ' Only the result field leaves this method, so any other data the response wrapper carries
        ' is not passed back to the caller.
        Return retVal.ConcurrencyCheckGetLastUpdateResult
    End Function
    
    ''' <summary>
    ''' Async counterpart of the hidden request-typed member. It hands the request object to the
    ''' channel and returns the Task of the full response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConcurrencyCheckGetLastUpdateAsync(ByVal request As EmailReaderService.ws.ConcurrencyCheckGetLastUpdateRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConcurrencyCheckGetLastUpdateResponse) Implements EmailReaderService.ws.wsMainSoap.ConcurrencyCheckGetLastUpdateAsync
        Return MyBase.Channel.ConcurrencyCheckGetLastUpdateAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this returns a Task of the whole response, not of Byte().
    ''' After awaiting it, the caller must read ConcurrencyCheckGetLastUpdateResult itself.
    ''' </summary>
    Public Function ConcurrencyCheckGetLastUpdateAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ConcurrencyCheckGetLastUpdateResponse)
        Dim inValue As EmailReaderService.ws.ConcurrencyCheckGetLastUpdateRequest = New EmailReaderService.ws.ConcurrencyCheckGetLastUpdateRequest()
        inValue.ObjectTypeID = ObjectTypeID
        inValue.ObjectID = ObjectID
        inValue.strDealerCode = strDealerCode
        ' Nothing is awaited here. The request is filled in synchronously, and the Task is
        ' returned exactly as the interface call produces it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ConcurrencyCheckGetLastUpdateAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This operation returns no value, so the caller learns of success only because no exception
    ''' is thrown. strColumnName is passed through as text without any check here.
    ''' </summary>
    Public Sub ConcurrencyCheckUpdateLastUpdate(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strColumnName As String, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.ConcurrencyCheckUpdateLastUpdate
        MyBase.Channel.ConcurrencyCheckUpdateLastUpdate(ObjectTypeID, ObjectID, strColumnName, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' The plain Task carries no result. Awaiting it is still the only way to see a fault, because
    ''' a failed Task that nobody observes tells the caller nothing.
    ''' </summary>
    Public Function ConcurrencyCheckUpdateLastUpdateAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strColumnName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.ConcurrencyCheckUpdateLastUpdateAsync
        Return MyBase.Channel.ConcurrencyCheckUpdateLastUpdateAsync(ObjectTypeID, ObjectID, strColumnName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends iSendMethodID and the dealer code to the channel and returns the reply.
    ''' </summary>
    Public Function SendMethodList(ByVal iSendMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SendMethodList
        Return MyBase.Channel.SendMethodList(iSendMethodID, strDealerCode)
    End Function
    
    Public Function SendMethodListAsync(ByVal iSendMethodID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SendMethodListAsync
        Return MyBase.Channel.SendMethodListAsync(iSendMethodID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Another lookup that takes only the dealer code. Its reply comes straight from the channel.
    ''' </summary>
    Public Function SelfBillTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SelfBillTypeList
        Return MyBase.Channel.SelfBillTypeList(strDealerCode)
    End Function
    
    Public Function SelfBillTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SelfBillTypeListAsync
        Return MyBase.Channel.SelfBillTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes five Strings in a row: field list, SQL table name, returning table name, filter
    ''' criteria and dealer code. Any order of them compiles, so named arguments are the surest way
    ''' to keep each in its place. All five are sent exactly as given.
    ''' </summary>
    Public Function LoadLookupList(ByVal fieldList As String, ByVal SqltableName As String, ByVal ReturningTableName As String, ByVal filterCriteria As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LoadLookupList
        Return MyBase.Channel.LoadLookupList(fieldList, SqltableName, ReturningTableName, filterCriteria, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same five Strings as LoadLookupList, in the same order. The Task yields the reply DataSet
    ''' once the service answers.
    ''' </summary>
    Public Function LoadLookupListAsync(ByVal fieldList As String, ByVal SqltableName As String, ByVal ReturningTableName As String, ByVal filterCriteria As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LoadLookupListAsync
        Return MyBase.Channel.LoadLookupListAsync(fieldList, SqltableName, ReturningTableName, filterCriteria, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CustomerDeliveryStatusTypeID is sent ahead of the dealer code. The method returns the reply
    ''' unchanged.
    ''' </summary>
    Public Function CustomerDeliveryStatusTypeList(ByVal CustomerDeliveryStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerDeliveryStatusTypeList
        Return MyBase.Channel.CustomerDeliveryStatusTypeList(CustomerDeliveryStatusTypeID, strDealerCode)
    End Function
    
    Public Function CustomerDeliveryStatusTypeListAsync(ByVal CustomerDeliveryStatusTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerDeliveryStatusTypeListAsync
        Return MyBase.Channel.CustomerDeliveryStatusTypeListAsync(CustomerDeliveryStatusTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends iPriceTypeID and the dealer code and returns the DataSet from the service.
    ''' </summary>
    Public Function PriceTypeList(ByVal iPriceTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PriceTypeList
        Return MyBase.Channel.PriceTypeList(iPriceTypeID, strDealerCode)
    End Function
    
    Public Function PriceTypeListAsync(ByVal iPriceTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PriceTypeListAsync
        Return MyBase.Channel.PriceTypeListAsync(iPriceTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends ds with the dealer code and returns the reply DataSet. Nothing in this method ties ds
    ''' to an earlier PriceTypeList call or checks its tables.
    ''' </summary>
    Public Function PriceTypeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PriceTypeSave
        Return MyBase.Channel.PriceTypeSave(ds, strDealerCode)
    End Function
    
    Public Function PriceTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PriceTypeSaveAsync
        Return MyBase.Channel.PriceTypeSaveAsync(ds, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes four arguments in this order: the audit ID, the object type ID, the object ID and the
    ''' dealer code. Three adjacent Integers still compile in any order, so the order must be kept
    ''' by hand.
    ''' </summary>
    Public Function InventoryAuditWithAuditDetailList(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryAuditWithAuditDetailList
        Return MyBase.Channel.InventoryAuditWithAuditDetailList(iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode)
    End Function
    
    Public Function InventoryAuditWithAuditDetailListAsync(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryAuditWithAuditDetailListAsync
        Return MyBase.Channel.InventoryAuditWithAuditDetailListAsync(iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the same four arguments as InventoryAuditWithAuditDetailList but implements a
    ''' different contract member. The two return separate replies.
    ''' </summary>
    Public Function InventoryAuditList(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryAuditList
        Return MyBase.Channel.InventoryAuditList(iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode)
    End Function
    
    Public Function InventoryAuditListAsync(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryAuditListAsync
        Return MyBase.Channel.InventoryAuditListAsync(iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The audit ID comes before the detail ID. Both are Integers, so a swapped call compiles and
    ''' sends the IDs into the wrong positions.
    ''' </summary>
    Public Function InventoryAuditDetailList(ByVal iInventoryAuditID As Integer, ByVal iInventoryAuditDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryAuditDetailList
        Return MyBase.Channel.InventoryAuditDetailList(iInventoryAuditID, iInventoryAuditDetailID, strDealerCode)
    End Function
    
    Public Function InventoryAuditDetailListAsync(ByVal iInventoryAuditID As Integer, ByVal iInventoryAuditDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryAuditDetailListAsync
        Return MyBase.Channel.InventoryAuditDetailListAsync(iInventoryAuditID, iInventoryAuditDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Passes DSChanges and the dealer code to the channel and returns the DataSet it gives back.
    ''' </summary>
    Public Function SaveInventoryAudit(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveInventoryAudit
        Return MyBase.Channel.SaveInventoryAudit(DSChanges, strDealerCode)
    End Function
    
    Public Function SaveInventoryAuditAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveInventoryAuditAsync
        Return MyBase.Channel.SaveInventoryAuditAsync(DSChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes iInventoryAuditID as a separate argument from DSChanges. The method does not compare
    ''' it with any ID held inside the DataSet.
    ''' </summary>
    Public Function SaveInventoryAuditDetail(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveInventoryAuditDetail
        Return MyBase.Channel.SaveInventoryAuditDetail(DSChanges, iInventoryAuditID, strDealerCode)
    End Function
    
    Public Function SaveInventoryAuditDetailAsync(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveInventoryAuditDetailAsync
        Return MyBase.Channel.SaveInventoryAuditDetailAsync(DSChanges, iInventoryAuditID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Combines the changes DataSet with the audit ID, object type ID, object ID and dealer code in
    ''' one call. All five values reach the service unchanged.
    ''' </summary>
    Public Function SaveInventoryAuditWithAuditDetails(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveInventoryAuditWithAuditDetails
        Return MyBase.Channel.SaveInventoryAuditWithAuditDetails(DSChanges, iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode)
    End Function
    
    Public Function SaveInventoryAuditWithAuditDetailsAsync(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveInventoryAuditWithAuditDetailsAsync
        Return MyBase.Channel.SaveInventoryAuditWithAuditDetailsAsync(DSChanges, iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends iGRNID and the dealer code and returns the reply DataSet.
    ''' </summary>
    Public Function GRNBatchNumbers(ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNBatchNumbers
        Return MyBase.Channel.GRNBatchNumbers(iGRNID, strDealerCode)
    End Function
    
    Public Function GRNBatchNumbersAsync(ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNBatchNumbersAsync
        Return MyBase.Channel.GRNBatchNumbersAsync(iGRNID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and forwards it.
    ''' </summary>
    Public Function GRNStatusList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GRNStatusList
        Return MyBase.Channel.GRNStatusList(strDealerCode)
    End Function
    
    Public Function GRNStatusListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GRNStatusListAsync
        Return MyBase.Channel.GRNStatusListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends PurchaseOrderID and the dealer code to the PurchaseOrderGRNList operation.
    ''' </summary>
    Public Function PurchaseOrderGRNList(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderGRNList
        Return MyBase.Channel.PurchaseOrderGRNList(PurchaseOrderID, strDealerCode)
    End Function
    
    Public Function PurchaseOrderGRNListAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderGRNListAsync
        Return MyBase.Channel.PurchaseOrderGRNListAsync(PurchaseOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends SupplierID together with the PurchaseOrderBatchRef text. The reference String is
    ''' passed verbatim, including Nothing or an empty value.
    ''' </summary>
    Public Function PurchaseOrderBatchDetailsSearch(ByVal SupplierID As Integer, ByVal PurchaseOrderBatchRef As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderBatchDetailsSearch
        Return MyBase.Channel.PurchaseOrderBatchDetailsSearch(SupplierID, PurchaseOrderBatchRef, strDealerCode)
    End Function
    
    Public Function PurchaseOrderBatchDetailsSearchAsync(ByVal SupplierID As Integer, ByVal PurchaseOrderBatchRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderBatchDetailsSearchAsync
        Return MyBase.Channel.PurchaseOrderBatchDetailsSearchAsync(SupplierID, PurchaseOrderBatchRef, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has nine parameters. Fromdate and ToDate are non-nullable Date values, so passing Nothing
    ''' for either sends Date.MinValue. The method does not check that Fromdate is on or before
    ''' ToDate.
    ''' </summary>
    Public Function PurchaseOrderAdvancedSearch(ByVal PurchaseOrderID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal PurchaseOrderGlobalID As Integer, ByVal Product As String, ByVal OrderStatusID As Integer, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderAdvancedSearch
        Return MyBase.Channel.PurchaseOrderAdvancedSearch(PurchaseOrderID, SiteID, SupplierID, PurchaseOrderGlobalID, Product, OrderStatusID, Fromdate, ToDate, strDealerCode)
    End Function
    
    Public Function PurchaseOrderAdvancedSearchAsync(ByVal PurchaseOrderID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal PurchaseOrderGlobalID As Integer, ByVal Product As String, ByVal OrderStatusID As Integer, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderAdvancedSearchAsync
        Return MyBase.Channel.PurchaseOrderAdvancedSearchAsync(PurchaseOrderID, SiteID, SupplierID, PurchaseOrderGlobalID, Product, OrderStatusID, Fromdate, ToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends PurchaseOrderID and the dealer code and returns the DataSet from the channel.
    ''' </summary>
    Public Function PurchaseOrderSelect(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSelect
        Return MyBase.Channel.PurchaseOrderSelect(PurchaseOrderID, strDealerCode)
    End Function
    
    Public Function PurchaseOrderSelectAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSelectAsync
        Return MyBase.Channel.PurchaseOrderSelectAsync(PurchaseOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Uses the same arguments as PurchaseOrderSelect but a separate contract member, so its reply
    ''' can be shaped differently.
    ''' </summary>
    Public Function PurchaseOrderSelectForMail(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSelectForMail
        Return MyBase.Channel.PurchaseOrderSelectForMail(PurchaseOrderID, strDealerCode)
    End Function
    
    Public Function PurchaseOrderSelectForMailAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderSelectForMailAsync
        Return MyBase.Channel.PurchaseOrderSelectForMailAsync(PurchaseOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Goes through the same channel as every other member. Nothing in this method adds or removes
    ''' message headers.
    ''' </summary>
    Public Function EmployeeListWithoutSoapHeader(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeListWithoutSoapHeader
        Return MyBase.Channel.EmployeeListWithoutSoapHeader(strDealerCode)
    End Function
    
    Public Function EmployeeListWithoutSoapHeaderAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeListWithoutSoapHeaderAsync
        Return MyBase.Channel.EmployeeListWithoutSoapHeaderAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Object() rather than a DataSet. Under Option Strict On, each element needs an
    ''' explicit CType or DirectCast before use, and the service decides the number and types of the
    ''' elements.
    ''' </summary>
    Public Function PurchaseOrderLoad(ByVal intPurchaseOrderID As Integer, ByVal intCountryID As Integer, ByVal intOrderStatusTypeID As Integer, ByVal intObjectTypeID As Integer, ByVal intAddressID As Integer, ByVal strDealerCode As String) As Object() Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderLoad
        Return MyBase.Channel.PurchaseOrderLoad(intPurchaseOrderID, intCountryID, intOrderStatusTypeID, intObjectTypeID, intAddressID, strDealerCode)
    End Function
    
    Public Function PurchaseOrderLoadAsync(ByVal intPurchaseOrderID As Integer, ByVal intCountryID As Integer, ByVal intOrderStatusTypeID As Integer, ByVal intObjectTypeID As Integer, ByVal intAddressID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object()) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderLoadAsync
        Return MyBase.Channel.PurchaseOrderLoadAsync(intPurchaseOrderID, intCountryID, intOrderStatusTypeID, intObjectTypeID, intAddressID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends PurchaseOrderID and the dealer code and returns the DataSet that the cancel operation
    ''' replies with.
    ''' </summary>
    Public Function PurchaseOrderCancel(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderCancel
        Return MyBase.Channel.PurchaseOrderCancel(PurchaseOrderID, strDealerCode)
    End Function
    
    Public Function PurchaseOrderCancelAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderCancelAsync
        Return MyBase.Channel.PurchaseOrderCancelAsync(PurchaseOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards dsChanges and the dealer code and returns the reply DataSet.
    ''' </summary>
    Public Function PurchaseOrderUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderUpdate
        Return MyBase.Channel.PurchaseOrderUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function PurchaseOrderUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderUpdateAsync
        Return MyBase.Channel.PurchaseOrderUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same signature as PurchaseOrderUpdate but is a distinct contract member, so it
    ''' reaches a separate service operation.
    ''' </summary>
    Public Function PurchaseOrderInternalNoteUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderInternalNoteUpdate
        Return MyBase.Channel.PurchaseOrderInternalNoteUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function PurchaseOrderInternalNoteUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderInternalNoteUpdateAsync
        Return MyBase.Channel.PurchaseOrderInternalNoteUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has fourteen parameters, and many adjacent ones share a type: four site and supplier
    ''' Integers, then three Strings for name, product code and bar code. Named arguments guard
    ''' against silent swaps. ChannelIDs is one String rather than a list, so it is sent as a single
    ''' text value exactly as given.
    ''' </summary>
    Public Function PurchaseOrderDetailProductSearch(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderDetailProductSearch
        Return MyBase.Channel.PurchaseOrderDetailProductSearch(PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode)
    End Function
    
    Public Function PurchaseOrderDetailProductSearchAsync(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderDetailProductSearchAsync
        Return MyBase.Channel.PurchaseOrderDetailProductSearchAsync(PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hidden from ordinary IntelliSense by EditorBrowsableState.Advanced. Only this request-typed
    ''' form appears here, so the caller builds the PurchaseOrderDetailProductSearchByteRequest and
    ''' reads the fields of the response it gets back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PurchaseOrderDetailProductSearchByte(ByVal request As EmailReaderService.ws.PurchaseOrderDetailProductSearchByteRequest) As EmailReaderService.ws.PurchaseOrderDetailProductSearchByteResponse Implements EmailReaderService.ws.wsMainSoap.PurchaseOrderDetailProductSearchByte
        Return MyBase.Channel.PurchaseOrderDetailProductSearchByte(request)
    End Function
    
End Class
