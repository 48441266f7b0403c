' Forwards the calls of the wsMainSoap service contract to the WCF channel that ClientBase holds,
' covering suppliers, contacts, lookup lists, customers, bank accounts, addresses and aged debtor
' reports. Most members come in synchronous and Task-returning pairs that hand their arguments
' unchanged to MyBase.Channel and return its reply. For operations that use wrapped message
' objects, an overload marked EditorBrowsable Advanced implements the contract with the request
' object. A plain overload copies separate parameters into a new request and calls the first one
' through the wsMainSoap interface. Each method with separate parameters also takes a dealer code
' string, which is passed on without checks.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap


    ''' <summary>
    ''' The channel's task is returned without Await, so this method only starts the request. The
    ''' DataSet is available once the caller awaits or waits on the task, and every Async member in
    ''' this class follows the same pattern.
    ''' </summary>
    Public Function SupplierSiteListAsync(ByVal intSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierSiteListAsync
        ' intSupplierID and strDealerCode reach the channel exactly as given. No range or Nothing
        ' check happens on this side, so a zero ID or a missing dealer code is left for the
        ' service to handle.
        Return MyBase.Channel.SupplierSiteListAsync(intSupplierID, strDealerCode)
    End Function

    ''' <summary>
    ''' Returns the reply DataSet as the channel hands it back. No Merge or AcceptChanges step is
    ''' run on either DataSet here, so reconciling the caller's own DataSet with the reply is up to
    ''' the caller.
    ''' </summary>
    Public Function SupplierTypeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierTypeSave
        ' Blocks the calling thread until the channel returns. There is no Try block anywhere in
        ' this class, so any communication or service exception raised by the channel reaches the
        ' caller unchanged, as in every synchronous member.
        Return MyBase.Channel.SupplierTypeSave(ds, strDealerCode)
    End Function

    ''' <summary>
    ''' The Implements clause binds this signature to the matching wsMainSoap member. A parameter
    ''' change here therefore needs the same change on the contract interface, and on the
    ''' synchronous twin to keep the pair in step.
    ''' </summary>
    Public Function SupplierTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierTypeSaveAsync
        Return MyBase.Channel.SupplierTypeSaveAsync(ds, strDealerCode)
    End Function

    ''' <summary>
    ''' iID is passed through untouched. SupplierContactList, CommunicationTypeList, FileFormatList
    ''' and CustomerAddressList share this iID-plus-dealer-code shape, so which record iID selects
    ''' depends only on the service operation being called.
    ''' </summary>
    Public Function SupplierAddressList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierAddressList
        Return MyBase.Channel.SupplierAddressList(iID, strDealerCode)
    End Function

    Public Function SupplierAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierAddressListAsync
        Return MyBase.Channel.SupplierAddressListAsync(iID, strDealerCode)
    End Function

    ''' <summary>
    ''' This is separate from ContactList further down, which selects by owner ID, object type ID
    ''' and a primary-contact flag rather than by a single iID.
    ''' </summary>
    Public Function SupplierContactList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierContactList
        Return MyBase.Channel.SupplierContactList(iID, strDealerCode)
    End Function

    Public Function SupplierContactListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierContactListAsync
        Return MyBase.Channel.SupplierContactListAsync(iID, strDealerCode)
    End Function

    ''' <summary>
    ''' Takes only the dealer code, so the channel call carries no other filter from this side.
    ''' </summary>
    Public Function SupplierListForeBusinessProcess(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierListForeBusinessProcess
        Return MyBase.Channel.SupplierListForeBusinessProcess(strDealerCode)
    End Function

    Public Function SupplierListForeBusinessProcessAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierListForeBusinessProcessAsync
        Return MyBase.Channel.SupplierListForeBusinessProcessAsync(strDealerCode)
    End Function

    ''' <summary>
    ''' EBusinessProcessID and SupplierType are adjacent Integers, so swapping them at a call site
    ''' compiles without error. Check the order against this signature when changing callers.
    ''' </summary>
    Public Function EBusinessProcessListWithSupplierType(ByVal EBusinessProcessID As Integer, ByVal SupplierType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EBusinessProcessListWithSupplierType
        Return MyBase.Channel.EBusinessProcessListWithSupplierType(EBusinessProcessID, SupplierType, strDealerCode)
    End Function

    Public Function EBusinessProcessListWithSupplierTypeAsync(ByVal EBusinessProcessID As Integer, ByVal SupplierType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EBusinessProcessListWithSupplierTypeAsync
        Return MyBase.Channel.EBusinessProcessListWithSupplierTypeAsync(EBusinessProcessID, SupplierType, strDealerCode)
    End Function

    Public Function UpfrontSubsidyClaimServiceProviderList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.UpfrontSubsidyClaimServiceProviderList
        Return MyBase.Channel.UpfrontSubsidyClaimServiceProviderList(strDealerCode)
    End Function

    Public Function UpfrontSubsidyClaimServiceProviderListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.UpfrontSubsidyClaimServiceProviderListAsync
        Return MyBase.Channel.UpfrontSubsidyClaimServiceProviderListAsync(strDealerCode)
    End Function

    ''' <summary>
    ''' Returns the Boolean the service computes for SupplierID, SuppRef and the dealer code.
    ''' Nothing is cached, so each call makes a fresh round trip, and two calls can disagree if the
    ''' data changes in between.
    ''' </summary>
    Public Function CheckDuplicateSupplierReference(ByVal SupplierID As Integer, ByVal SuppRef As String, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckDuplicateSupplierReference
        Return MyBase.Channel.CheckDuplicateSupplierReference(SupplierID, SuppRef, strDealerCode)
    End Function

    ''' <summary>
    ''' Returns Task(Of Boolean) rather than a DataSet task. Awaiting it yields the Boolean that the
    ''' synchronous form returns directly.
    ''' </summary>
    Public Function CheckDuplicateSupplierReferenceAsync(ByVal SupplierID As Integer, ByVal SuppRef As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckDuplicateSupplierReferenceAsync
        Return MyBase.Channel.CheckDuplicateSupplierReferenceAsync(SupplierID, SuppRef, strDealerCode)
    End Function

    ''' <summary>
    ''' EmployeeCategoryList and EmployeeCategorySave form a read-and-write pair over DataSets. This
    ''' class keeps no copy of the listed DataSet between the two calls, so the caller holds
    ''' whatever it later passes back as dsChanges.
    ''' </summary>
    Public Function EmployeeCategoryList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeCategoryList
        Return MyBase.Channel.EmployeeCategoryList(strDealerCode)
    End Function

    Public Function EmployeeCategoryListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeCategoryListAsync
        Return MyBase.Channel.EmployeeCategoryListAsync(strDealerCode)
    End Function

    ''' <summary>
    ''' dsChanges is sent as supplied, and nothing here calls GetChanges. The caller decides whether
    ''' to pass a full DataSet or only its changed rows.
    ''' </summary>
    Public Function EmployeeCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.EmployeeCategorySave
        Return MyBase.Channel.EmployeeCategorySave(dsChanges, strDealerCode)
    End Function

    Public Function EmployeeCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.EmployeeCategorySaveAsync
        Return MyBase.Channel.EmployeeCategorySaveAsync(dsChanges, strDealerCode)
    End Function

    ''' <summary>
    ''' SupplierCategoryList and SupplierCategorySave have the same shape as the employee category
    ''' pair: a list call keyed only by dealer code, and a save call that takes and returns a
    ''' DataSet.
    ''' </summary>
    Public Function SupplierCategoryList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCategoryList
        Return MyBase.Channel.SupplierCategoryList(strDealerCode)
    End Function

    Public Function SupplierCategoryListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCategoryListAsync
        Return MyBase.Channel.SupplierCategoryListAsync(strDealerCode)
    End Function

    Public Function SupplierCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierCategorySave
        Return MyBase.Channel.SupplierCategorySave(dsChanges, strDealerCode)
    End Function

    Public Function SupplierCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierCategorySaveAsync
        Return MyBase.Channel.SupplierCategorySaveAsync(dsChanges, strDealerCode)
    End Function

    ''' <summary>
    ''' Table is a free string passed straight to the channel with ContactID. This client does not
    ''' limit it to any set of values, so the accepted values are whatever the service allows.
    ''' </summary>
    Public Function ContactCommunicationSelect(ByVal Table As String, ByVal ContactID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationSelect
        Return MyBase.Channel.ContactCommunicationSelect(Table, ContactID, strDealerCode)
    End Function

    Public Function ContactCommunicationSelectAsync(ByVal Table As String, ByVal ContactID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationSelectAsync
        Return MyBase.Channel.ContactCommunicationSelectAsync(Table, ContactID, strDealerCode)
    End Function

    ''' <summary>
    ''' ContactSelect takes one ContactID, while ContactSelectAll and
    ''' ContactSelectAllWithoutPrimaryContact take an owner ID and an object type ID. Choose the
    ''' method by which key the caller holds.
    ''' </summary>
    Public Function ContactSelect(ByVal ContactID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactSelect
        Return MyBase.Channel.ContactSelect(ContactID, strDealerCode)
    End Function

    Public Function ContactSelectAsync(ByVal ContactID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactSelectAsync
        Return MyBase.Channel.ContactSelectAsync(ContactID, strDealerCode)
    End Function

    ''' <summary>
    ''' bPrimaryContact is a Boolean, so it always sends True or False. This signature has no third
    ''' state for leaving that filter unset.
    ''' </summary>
    Public Function ContactList(ByVal OwnerID As Integer, ByVal ObjectTypeID As Integer, ByVal bPrimaryContact As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactList
        Return MyBase.Channel.ContactList(OwnerID, ObjectTypeID, bPrimaryContact, strDealerCode)
    End Function

    Public Function ContactListAsync(ByVal OwnerID As Integer, ByVal ObjectTypeID As Integer, ByVal bPrimaryContact As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactListAsync
        Return MyBase.Channel.ContactListAsync(OwnerID, ObjectTypeID, bPrimaryContact, strDealerCode)
    End Function

    ''' <summary>
    ''' Takes the same parameters as ContactSelectAll below. The two differ only in which channel
    ''' operation they reach, so the primary-contact handling is chosen by method name, not by an
    ''' argument.
    ''' </summary>
    Public Function ContactSelectAllWithoutPrimaryContact(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactSelectAllWithoutPrimaryContact
        Return MyBase.Channel.ContactSelectAllWithoutPrimaryContact(iOwnerID, iObjectTypeID, strDealerCode)
    End Function

    Public Function ContactSelectAllWithoutPrimaryContactAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactSelectAllWithoutPrimaryContactAsync
        Return MyBase.Channel.ContactSelectAllWithoutPrimaryContactAsync(iOwnerID, iObjectTypeID, strDealerCode)
    End Function

    Public Function ContactSelectAll(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactSelectAll
        Return MyBase.Channel.ContactSelectAll(iOwnerID, iObjectTypeID, strDealerCode)
    End Function

    Public Function ContactSelectAllAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactSelectAllAsync
        Return MyBase.Channel.ContactSelectAllAsync(iOwnerID, iObjectTypeID, strDealerCode)
    End Function

    ''' <summary>
    ''' ObjectType is a String here, whereas ContactList and the ContactSelectAll calls take an
    ''' Integer object type ID. The value is forwarded without any conversion between the two forms.
    ''' </summary>
    Public Function ContactUpdate(ByVal DS As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactUpdate
        Return MyBase.Channel.ContactUpdate(DS, ObjectType, strDealerCode)
    End Function

    Public Function ContactUpdateAsync(ByVal DS As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactUpdateAsync
        Return MyBase.Channel.ContactUpdateAsync(DS, ObjectType, strDealerCode)
    End Function

    ''' <summary>
    ''' Uses the same iOwnerID and iObjectTypeID pairing as ContactSelectAll, so IDs a caller
    ''' already used there can be passed here unchanged.
    ''' </summary>
    Public Function ContactCommunicationForOwner(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationForOwner
        Return MyBase.Channel.ContactCommunicationForOwner(iOwnerID, iObjectTypeID, strDealerCode)
    End Function

    Public Function ContactCommunicationForOwnerAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContactCommunicationForOwnerAsync
        Return MyBase.Channel.ContactCommunicationForOwnerAsync(iOwnerID, iObjectTypeID, strDealerCode)
    End Function

    ''' <summary>
    ''' Returns the service's Boolean for iOwnerID. bMarketingStatus is sent as a definite True or
    ''' False, and the result is only returned, never acted on here.
    ''' </summary>
    Public Function ContactWithMarketingFalgsUpdate(ByVal iOwnerID As Integer, ByVal bMarketingStatus As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ContactWithMarketingFalgsUpdate
        Return MyBase.Channel.ContactWithMarketingFalgsUpdate(iOwnerID, bMarketingStatus, strDealerCode)
    End Function

    Public Function ContactWithMarketingFalgsUpdateAsync(ByVal iOwnerID As Integer, ByVal bMarketingStatus As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ContactWithMarketingFalgsUpdateAsync
        Return MyBase.Channel.ContactWithMarketingFalgsUpdateAsync(iOwnerID, bMarketingStatus, strDealerCode)
    End Function

    Public Function CommunicationTypeList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommunicationTypeList
        Return MyBase.Channel.CommunicationTypeList(iID, strDealerCode)
    End Function

    Public Function CommunicationTypeListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommunicationTypeListAsync
        Return MyBase.Channel.CommunicationTypeListAsync(iID, strDealerCode)
    End Function

    Public Function FileFormatList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.FileFormatList
        Return MyBase.Channel.FileFormatList(iID, strDealerCode)
    End Function

    Public Function FileFormatListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.FileFormatListAsync
        Return MyBase.Channel.FileFormatListAsync(iID, strDealerCode)
    End Function

    ''' <summary>
    ''' sCustomerType is a String passed alongside iID. CustomerCategorySave takes its type as a
    ''' String named sCustomertypeID, and neither method converts it.
    ''' </summary>
    Public Function CustomerCategoryList(ByVal iID As Integer, ByVal sCustomerType As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCategoryList
        Return MyBase.Channel.CustomerCategoryList(iID, sCustomerType, strDealerCode)
    End Function

    Public Function CustomerCategoryListAsync(ByVal iID As Integer, ByVal sCustomerType As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCategoryListAsync
        Return MyBase.Channel.CustomerCategoryListAsync(iID, sCustomerType, strDealerCode)
    End Function

    ''' <summary>
    ''' The channel receives dsChanges first, then sCustomertypeID, then the dealer code, in the
    ''' same order as the signature.
    ''' </summary>
    Public Function CustomerCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal sCustomertypeID As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCategorySave
        Return MyBase.Channel.CustomerCategorySave(dsChanges, sCustomertypeID, strDealerCode)
    End Function

    Public Function CustomerCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal sCustomertypeID As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCategorySaveAsync
        Return MyBase.Channel.CustomerCategorySaveAsync(dsChanges, sCustomertypeID, strDealerCode)
    End Function

    ''' <summary>
    ''' DealerCode is fifth here and AccManager comes after it, unlike most members where the dealer
    ''' code is last, so positional callers must keep that order. bActive is typed String and is
    ''' forwarded as text.
    ''' </summary>
    Public Function CustomerReport(ByVal Name As String, ByVal CompanyName As String, ByVal PostCode As String, ByVal bActive As String, ByVal DealerCode As String, ByVal AccManager As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerReport
        ' Name, CompanyName and PostCode are adjacent Strings, so transposing them compiles
        ' without error. Named arguments at call sites avoid that mistake.
        Return MyBase.Channel.CustomerReport(Name, CompanyName, PostCode, bActive, DealerCode, AccManager)
    End Function

    Public Function CustomerReportAsync(ByVal Name As String, ByVal CompanyName As String, ByVal PostCode As String, ByVal bActive As String, ByVal DealerCode As String, ByVal AccManager As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerReportAsync
        Return MyBase.Channel.CustomerReportAsync(Name, CompanyName, PostCode, bActive, DealerCode, AccManager)
    End Function

    ''' <summary>
    ''' The parameter is named DealerCode rather than strDealerCode, which matters only to callers
    ''' that use named arguments.
    ''' </summary>
    Public Function CustomerOutstandingAmountDetail(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerOutstandingAmountDetail
        Return MyBase.Channel.CustomerOutstandingAmountDetail(CustomerID, DealerCode)
    End Function

    Public Function CustomerOutstandingAmountDetailAsync(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerOutstandingAmountDetailAsync
        Return MyBase.Channel.CustomerOutstandingAmountDetailAsync(CustomerID, DealerCode)
    End Function

    ''' <summary>
    ''' BankSortCord and AccountNumber are Strings, so leading zeros and separators reach the
    ''' service exactly as the caller supplied them. Nothing is trimmed or reformatted here.
    ''' </summary>
    Public Function ExistingBankDetailsFor(ByVal BankSortCord As String, ByVal AccountNumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ExistingBankDetailsFor
        Return MyBase.Channel.ExistingBankDetailsFor(BankSortCord, AccountNumber, strDealerCode)
    End Function

    Public Function ExistingBankDetailsForAsync(ByVal BankSortCord As String, ByVal AccountNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ExistingBankDetailsForAsync
        Return MyBase.Channel.ExistingBankDetailsForAsync(BankSortCord, AccountNumber, strDealerCode)
    End Function

    Public Function ListCustomerBankAccount(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCustomerBankAccount
        Return MyBase.Channel.ListCustomerBankAccount(CustomerID, strDealerCode)
    End Function

    Public Function ListCustomerBankAccountAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCustomerBankAccountAsync
        Return MyBase.Channel.ListCustomerBankAccountAsync(CustomerID, strDealerCode)
    End Function

    ''' <summary>
    ''' CustomerID travels as its own argument next to dsChanges, matching the key
    ''' ListCustomerBankAccount reads by. This method does not read the ID from any row of the
    ''' DataSet.
    ''' </summary>
    Public Function CustomerBankAccountSave(ByVal dsChanges As System.Data.DataSet, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerBankAccountSave
        Return MyBase.Channel.CustomerBankAccountSave(dsChanges, CustomerID, strDealerCode)
    End Function

    Public Function CustomerBankAccountSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerBankAccountSaveAsync
        Return MyBase.Channel.CustomerBankAccountSaveAsync(dsChanges, CustomerID, strDealerCode)
    End Function

    Public Function CustomerListWithAccountSummary(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerListWithAccountSummary
        Return MyBase.Channel.CustomerListWithAccountSummary(iID, strDealerCode)
    End Function

    Public Function CustomerListWithAccountSummaryAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerListWithAccountSummaryAsync
        Return MyBase.Channel.CustomerListWithAccountSummaryAsync(iID, strDealerCode)
    End Function

    ''' <summary>
    ''' The seven arguments mix Integers and Strings in this order: CustomerID, PhoneNo, Note,
    ''' NetworkID, status, BandID and the dealer code. NetworkID, status and BandID are adjacent
    ''' Integers, so check their order at each caller.
    ''' </summary>
    Public Function CustomerOpportunitySelect(ByVal CustomerID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerOpportunitySelect
        Return MyBase.Channel.CustomerOpportunitySelect(CustomerID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode)
    End Function

    Public Function CustomerOpportunitySelectAsync(ByVal CustomerID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerOpportunitySelectAsync
        Return MyBase.Channel.CustomerOpportunitySelectAsync(CustomerID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode)
    End Function

    ''' <summary>
    ''' Returns a DataSet rather than a number, so any figures come back as rows to be read from the
    ''' reply.
    ''' </summary>
    Public Function AccountBalance(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AccountBalance
        Return MyBase.Channel.AccountBalance(CustomerID, strDealerCode)
    End Function

    Public Function AccountBalanceAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AccountBalanceAsync
        Return MyBase.Channel.AccountBalanceAsync(CustomerID, strDealerCode)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerList(ByVal request As EmailReaderService.ws.CustomerListRequest) As EmailReaderService.ws.CustomerListResponse Implements EmailReaderService.ws.wsMainSoap.CustomerList
        ' Implements the contract member with the wrapped CustomerListRequest. EditorBrowsable
        ' Advanced hides it from default IntelliSense listings, steering callers to the flattened
        ' overload below, though both stay callable.
        Return MyBase.Channel.CustomerList(request)
    End Function

    ''' <summary>
    ''' Builds a CustomerListRequest from three separate values and returns only the DataSet from
    ''' the reply. For example, CustomerList(auth, 42, "D1") sends iID 42 with dealer code "D1" and
    ''' returns CustomerListResult, discarding the response wrapper.
    ''' </summary>
    Public Function CustomerList(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request object is created on every call, so no request state carries over between
        ' calls on the same client.
        Dim inValue As EmailReaderService.ws.CustomerListRequest = New EmailReaderService.ws.CustomerListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap makes the call resolve to the interface member, which the
        ' request-taking overload above implements. Both overloads therefore end in the same
        ' Channel.CustomerList call.
        Dim retVal As EmailReaderService.ws.CustomerListResponse = CType(Me, EmailReaderService.ws.wsMainSoap).CustomerList(inValue)
        Return retVal.CustomerListResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerListAsync(ByVal request As EmailReaderService.ws.CustomerListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListAsync
        ' Implements CustomerListAsync with the message object. The task yields the whole
        ' CustomerListResponse, not just the DataSet.
        Return MyBase.Channel.CustomerListAsync(request)
    End Function

    ''' <summary>
    ''' Unlike the synchronous flattened CustomerList, this returns Task(Of CustomerListResponse),
    ''' so the caller reads CustomerListResult after awaiting. For example, r = Await
    ''' client.CustomerListAsync(auth, 42, "D1") gives the DataSet as r.CustomerListResult.
    ''' </summary>
    Public Function CustomerListAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListResponse)
        Dim inValue As EmailReaderService.ws.CustomerListRequest = New EmailReaderService.ws.CustomerListRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface, so the call lands on the Implements overload above and from
        ' there on Channel.CustomerListAsync.
        Return CType(Me, EmailReaderService.ws.wsMainSoap).CustomerListAsync(inValue)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerList1(ByVal request As EmailReaderService.ws.CustomerListWithCreditTerms) As EmailReaderService.ws.CustomerListWithCreditTerms1 Implements EmailReaderService.ws.wsMainSoap.CustomerList1
        ' The method named CustomerList1 sends a CustomerListWithCreditTerms message and gets back
        ' CustomerListWithCreditTerms1. Trace this operation by those message type names rather
        ' than by the method name.
        Return MyBase.Channel.CustomerList1(request)
    End Function

    ''' <summary>
    ''' Has the same shape as CustomerList plus bCheckCreditTerms. For example, CustomerList1(auth,
    ''' 42, True, "D1") fills iID 42, bCheckCreditTerms True and dealer code "D1", then returns
    ''' CustomerListWithCreditTermsResult from the reply.
    ''' </summary>
    Public Function CustomerList1(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerListWithCreditTerms = New EmailReaderService.ws.CustomerListWithCreditTerms()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        ' bCheckCreditTerms is the one value set here that the CustomerList overloads do not set.
        ' As a Boolean it always sends True or False, never an unset value.
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerListWithCreditTerms1 = CType(Me, EmailReaderService.ws.wsMainSoap).CustomerList1(inValue)
        Return retVal.CustomerListWithCreditTermsResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerList1Async(ByVal request As EmailReaderService.ws.CustomerListWithCreditTerms) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListWithCreditTerms1) Implements EmailReaderService.ws.wsMainSoap.CustomerList1Async
        Return MyBase.Channel.CustomerList1Async(request)
    End Function

    ''' <summary>
    ''' Returns the whole CustomerListWithCreditTerms1 task. As with CustomerListAsync, callers read
    ''' CustomerListWithCreditTermsResult after awaiting.
    ''' </summary>
    Public Function CustomerList1Async(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListWithCreditTerms1)
        Dim inValue As EmailReaderService.ws.CustomerListWithCreditTerms = New EmailReaderService.ws.CustomerListWithCreditTerms()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        inValue.bCheckCreditTerms = bCheckCreditTerms
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).CustomerList1Async(inValue)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerListHeaderOnly(ByVal request As EmailReaderService.ws.CustomerListHeaderOnlyRequest) As EmailReaderService.ws.CustomerListHeaderOnlyResponse Implements EmailReaderService.ws.wsMainSoap.CustomerListHeaderOnly
        Return MyBase.Channel.CustomerListHeaderOnly(request)
    End Function

    ''' <summary>
    ''' Takes the same three values as CustomerList but fills a CustomerListHeaderOnlyRequest
    ''' instead. The two differ only in the operation reached and in the result field read, here
    ''' CustomerListHeaderOnlyResult.
    ''' </summary>
    Public Function CustomerListHeaderOnly(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerListHeaderOnlyRequest = New EmailReaderService.ws.CustomerListHeaderOnlyRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.CustomerListHeaderOnlyResponse = CType(Me, EmailReaderService.ws.wsMainSoap).CustomerListHeaderOnly(inValue)
        Return retVal.CustomerListHeaderOnlyResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerListHeaderOnlyAsync(ByVal request As EmailReaderService.ws.CustomerListHeaderOnlyRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListHeaderOnlyResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerListHeaderOnlyAsync
        Return MyBase.Channel.CustomerListHeaderOnlyAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task rather than the DataSet. Await it and read
    ''' CustomerListHeaderOnlyResult.
    ''' </summary>
    Public Function CustomerListHeaderOnlyAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerListHeaderOnlyResponse)
        Dim inValue As EmailReaderService.ws.CustomerListHeaderOnlyRequest = New EmailReaderService.ws.CustomerListHeaderOnlyRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).CustomerListHeaderOnlyAsync(inValue)
    End Function

    ''' <summary>
    ''' CustomerSave and CustomerSavewithTransection take the same two arguments and differ only in
    ''' the channel operation called, so the choice between them is made by method name.
    ''' </summary>
    Public Function CustomerSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerSave
        Return MyBase.Channel.CustomerSave(dsChanges, strDealerCode)
    End Function

    Public Function CustomerSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerSaveAsync
        Return MyBase.Channel.CustomerSaveAsync(dsChanges, strDealerCode)
    End Function

    Public Function CustomerSavewithTransection(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerSavewithTransection
        Return MyBase.Channel.CustomerSavewithTransection(dsChanges, strDealerCode)
    End Function

    Public Function CustomerSavewithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerSavewithTransectionAsync
        Return MyBase.Channel.CustomerSavewithTransectionAsync(dsChanges, strDealerCode)
    End Function

    ''' <summary>
    ''' Six DataSet parameters in a row are followed by the dealer code. Because they share one
    ''' type, swapping two of them compiles without error, so callers must match dsCustomer,
    ''' dsContact, dsAddress, dsCustomerType, ContactCommunication and dsCustomerExternalConnection
    ''' by position or by name.
    ''' </summary>
    Public Function RetailCustomerSave(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RetailCustomerSave
        Return MyBase.Channel.RetailCustomerSave(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode)
    End Function

    Public Function RetailCustomerSaveAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RetailCustomerSaveAsync
        Return MyBase.Channel.RetailCustomerSaveAsync(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function RetailCustomerSaveOnce(ByVal request As EmailReaderService.ws.RetailCustomerSaveOnceRequest) As EmailReaderService.ws.RetailCustomerSaveOnceResponse Implements EmailReaderService.ws.wsMainSoap.RetailCustomerSaveOnce
        ' Implements RetailCustomerSaveOnce with a prepared RetailCustomerSaveOnceRequest and adds
        ' nothing to it. Callers who fill the request themselves must set every field they need.
        Return MyBase.Channel.RetailCustomerSaveOnce(request)
    End Function

    ''' <summary>
    ''' Takes the RetailCustomerSave inputs plus cCalritroAuthentication, iCustomerID and dsbank. It
    ''' packs all ten into one request and returns RetailCustomerSaveOnceResult from the reply.
    ''' </summary>
    Public Function RetailCustomerSaveOnce(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.RetailCustomerSaveOnceRequest = New EmailReaderService.ws.RetailCustomerSaveOnceRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsCustomer = dsCustomer
        inValue.dsContact = dsContact
        inValue.dsAddress = dsAddress
        inValue.dsCustomerType = dsCustomerType
        inValue.ContactCommunication = ContactCommunication
        ' iCustomerID sits between ContactCommunication and dsbank in the signature. Because it is
        ' an Integer, a zero is sent as zero rather than omitted.
        inValue.iCustomerID = iCustomerID
        inValue.dsbank = dsbank
        inValue.dsCustomerExternalConnection = dsCustomerExternalConnection
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the wsMainSoap interface to the overload above, which forwards to
        ' Channel.RetailCustomerSaveOnce.
        Dim retVal As EmailReaderService.ws.RetailCustomerSaveOnceResponse = CType(Me, EmailReaderService.ws.wsMainSoap).RetailCustomerSaveOnce(inValue)
        Return retVal.RetailCustomerSaveOnceResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function RetailCustomerSaveOnceAsync(ByVal request As EmailReaderService.ws.RetailCustomerSaveOnceRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RetailCustomerSaveOnceResponse) Implements EmailReaderService.ws.wsMainSoap.RetailCustomerSaveOnceAsync
        Return MyBase.Channel.RetailCustomerSaveOnceAsync(request)
    End Function

    ''' <summary>
    ''' Takes the same ten values as the synchronous form but returns the response task. The caller
    ''' awaits it and reads RetailCustomerSaveOnceResult.
    ''' </summary>
    Public Function RetailCustomerSaveOnceAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.RetailCustomerSaveOnceResponse)
        Dim inValue As EmailReaderService.ws.RetailCustomerSaveOnceRequest = New EmailReaderService.ws.RetailCustomerSaveOnceRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.dsCustomer = dsCustomer
        inValue.dsContact = dsContact
        inValue.dsAddress = dsAddress
        inValue.dsCustomerType = dsCustomerType
        inValue.ContactCommunication = ContactCommunication
        inValue.iCustomerID = iCustomerID
        inValue.dsbank = dsbank
        inValue.dsCustomerExternalConnection = dsCustomerExternalConnection
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).RetailCustomerSaveOnceAsync(inValue)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerSearch(ByVal request As EmailReaderService.ws.CustomerSearchRequest) As EmailReaderService.ws.CustomerSearchResponse Implements EmailReaderService.ws.wsMainSoap.CustomerSearch
        ' Implements CustomerSearch with the wrapped CustomerSearchRequest and passes it to the
        ' channel unchanged.
        Return MyBase.Channel.CustomerSearch(request)
    End Function

    ''' <summary>
    ''' Copies fifteen positional parameters field by field into a CustomerSearchRequest.
    ''' strDealerCode is ninth, between sCustomerType and isApproved, while sNetworkDealerCode is
    ''' last, so the two dealer code strings are easy to transpose at a call site.
    ''' </summary>
    Public Function CustomerSearch(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sFirstName As String, ByVal sLastName As String, ByVal sOrganisationName As String, ByVal sReference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal isApproved As Boolean, ByVal sAlternativeRef As String, ByVal iCustomerCategoryID As Integer, ByVal sPhone As String, ByVal iAccountManagerID As Integer, ByVal sNetworkDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.CustomerSearchRequest = New EmailReaderService.ws.CustomerSearchRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sFirstName = sFirstName
        inValue.sLastName = sLastName
        inValue.sOrganisationName = sOrganisationName
        inValue.sReference = sReference
        ' Active and isApproved are Booleans, so every search sends a definite True or False for
        ' each. This signature gives no way to leave either one unset.
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.sCustomerType = sCustomerType
        inValue.strDealerCode = strDealerCode
        inValue.isApproved = isApproved
        inValue.sAlternativeRef = sAlternativeRef
        ' iCustomerCategoryID and iAccountManagerID are Integers and are always sent. Whether zero
        ' means no filter is decided by the service, not here.
        inValue.iCustomerCategoryID = iCustomerCategoryID
        inValue.sPhone = sPhone
        inValue.iAccountManagerID = iAccountManagerID
        inValue.sNetworkDealerCode = sNetworkDealerCode
        ' The cast routes through the interface member implemented by the request-taking overload
        ' above, which then calls Channel.CustomerSearch.
        Dim retVal As EmailReaderService.ws.CustomerSearchResponse = CType(Me, EmailReaderService.ws.wsMainSoap).CustomerSearch(inValue)
        ' Only CustomerSearchResult is handed back, and the response wrapper itself is not
        ' returned to the caller.
        Return retVal.CustomerSearchResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerSearchAsync(ByVal request As EmailReaderService.ws.CustomerSearchRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerSearchAsync
        Return MyBase.Channel.CustomerSearchAsync(request)
    End Function

    ''' <summary>
    ''' Fills the same fifteen fields in the same order as the synchronous search but returns
    ''' Task(Of CustomerSearchResponse). After awaiting, read CustomerSearchResult.
    ''' </summary>
    Public Function CustomerSearchAsync(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal sFirstName As String, ByVal sLastName As String, ByVal sOrganisationName As String, ByVal sReference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal isApproved As Boolean, ByVal sAlternativeRef As String, ByVal iCustomerCategoryID As Integer, ByVal sPhone As String, ByVal iAccountManagerID As Integer, ByVal sNetworkDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerSearchResponse)
        Dim inValue As EmailReaderService.ws.CustomerSearchRequest = New EmailReaderService.ws.CustomerSearchRequest()
        inValue.cCalritroAuthentication = cCalritroAuthentication
        inValue.sFirstName = sFirstName
        inValue.sLastName = sLastName
        inValue.sOrganisationName = sOrganisationName
        inValue.sReference = sReference
        inValue.Active = Active
        inValue.PostCode = PostCode
        inValue.sCustomerType = sCustomerType
        inValue.strDealerCode = strDealerCode
        inValue.isApproved = isApproved
        inValue.sAlternativeRef = sAlternativeRef
        inValue.iCustomerCategoryID = iCustomerCategoryID
        inValue.sPhone = sPhone
        inValue.iAccountManagerID = iAccountManagerID
        inValue.sNetworkDealerCode = sNetworkDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).CustomerSearchAsync(inValue)
    End Function

    ''' <summary>
    ''' SiteID and the dealer code are forwarded untouched, in the same ID-plus-dealer-code shape
    ''' used by the address list calls below.
    ''' </summary>
    Public Function SiteAddressListwithDefualt(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SiteAddressListwithDefualt
        Return MyBase.Channel.SiteAddressListwithDefualt(SiteID, strDealerCode)
    End Function

    Public Function SiteAddressListwithDefualtAsync(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SiteAddressListwithDefualtAsync
        Return MyBase.Channel.SiteAddressListwithDefualtAsync(SiteID, strDealerCode)
    End Function

    ''' <summary>
    ''' The fourteen arguments are forwarded in order. ReportOptionID and GroupByOptionID are Short,
    ''' so an Integer such as 40000 cannot be passed: under Option Strict On that is a compile
    ''' error, and otherwise the implicit narrowing throws OverflowException before the channel is
    ''' called.
    ''' </summary>
    Public Function AgedDebtorReportSelectWithFC(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal bForeignCurrency As Boolean, ByVal bDetailView As Boolean, ByVal strCustomerName As String, ByVal strEmployeeName As String, ByVal bWithZeroOustandingBalance As Boolean, ByVal dtReportAsAt As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AgedDebtorReportSelectWithFC
        ' dtReportAsAt is a Date value type, so passing Nothing sends Date.MinValue rather than an
        ' absent date. ExceedingDebt, a Decimal, likewise sends 0 for Nothing.
        Return MyBase.Channel.AgedDebtorReportSelectWithFC(CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, bForeignCurrency, bDetailView, strCustomerName, strEmployeeName, bWithZeroOustandingBalance, dtReportAsAt, strDealerCode)
    End Function

    ''' <summary>
    ''' Takes the same fourteen parameters in the same order as AgedDebtorReportSelectWithFC. A
    ''' signature change has to be made in both and on the contract interface.
    ''' </summary>
    Public Function AgedDebtorReportSelectWithFCAsync(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal bForeignCurrency As Boolean, ByVal bDetailView As Boolean, ByVal strCustomerName As String, ByVal strEmployeeName As String, ByVal bWithZeroOustandingBalance As Boolean, ByVal dtReportAsAt As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AgedDebtorReportSelectWithFCAsync
        Return MyBase.Channel.AgedDebtorReportSelectWithFCAsync(CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, bForeignCurrency, bDetailView, strCustomerName, strEmployeeName, bWithZeroOustandingBalance, dtReportAsAt, strDealerCode)
    End Function

    Public Function CustomerAddressList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerAddressList
        Return MyBase.Channel.CustomerAddressList(iID, strDealerCode)
    End Function

    Public Function CustomerAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerAddressListAsync
        Return MyBase.Channel.CustomerAddressListAsync(iID, strDealerCode)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerAddressListCompressed(ByVal request As EmailReaderService.ws.CustomerAddressListCompressedRequest) As EmailReaderService.ws.CustomerAddressListCompressedResponse Implements EmailReaderService.ws.wsMainSoap.CustomerAddressListCompressed
        ' Implements the compressed address list with its wrapped request. Unlike the CustomerList
        ' and CustomerSearch requests, the flattened form below sets no cCalritroAuthentication on
        ' it.
        Return MyBase.Channel.CustomerAddressListCompressed(request)
    End Function

    ''' <summary>
    ''' Returns the Byte() held in CustomerAddressListCompressedResult exactly as received. No
    ''' decompression happens in this class, so turning the bytes back into data is left to the
    ''' caller.
    ''' </summary>
    Public Function CustomerAddressListCompressed(ByVal iID As Integer, ByVal strDealerCode As String) As Byte()
        Dim inValue As EmailReaderService.ws.CustomerAddressListCompressedRequest = New EmailReaderService.ws.CustomerAddressListCompressedRequest()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        ' Called through the interface, so it reaches the Implements overload above and then
        ' Channel.CustomerAddressListCompressed.
        Dim retVal As EmailReaderService.ws.CustomerAddressListCompressedResponse = CType(Me, EmailReaderService.ws.wsMainSoap).CustomerAddressListCompressed(inValue)
        Return retVal.CustomerAddressListCompressedResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerAddressListCompressedAsync(ByVal request As EmailReaderService.ws.CustomerAddressListCompressedRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressListCompressedResponse) Implements EmailReaderService.ws.wsMainSoap.CustomerAddressListCompressedAsync
        Return MyBase.Channel.CustomerAddressListCompressedAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task rather than the bytes. After awaiting, read
    ''' CustomerAddressListCompressedResult to get the Byte().
    ''' </summary>
    Public Function CustomerAddressListCompressedAsync(ByVal iID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressListCompressedResponse)
        Dim inValue As EmailReaderService.ws.CustomerAddressListCompressedRequest = New EmailReaderService.ws.CustomerAddressListCompressedRequest()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        Return CType(Me, EmailReaderService.ws.wsMainSoap).CustomerAddressListCompressedAsync(inValue)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerAddressListCompressed1(ByVal request As EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag) As EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag1 Implements EmailReaderService.ws.wsMainSoap.CustomerAddressListCompressed1
        ' The method named CustomerAddressListCompressed1 sends
        ' CustomerAddressListCompressedWithActiveFlag and receives
        ' CustomerAddressListCompressedWithActiveFlag1, so its name differs from its message
        ' names, as with CustomerList1.
        Return MyBase.Channel.CustomerAddressListCompressed1(request)
    End Function

    ''' <summary>
    ''' Adds bStatus as a third argument to the compressed address call. For example, (7, "D1",
    ''' True) fills iID 7, strDealerCode "D1" and bStatus True, then returns the byte array from
    ''' CustomerAddressListCompressedWithActiveFlagResult.
    ''' </summary>
    Public Function CustomerAddressListCompressed1(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean) As Byte()
        Dim inValue As EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag = New EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag()
        inValue.iID = iID
        inValue.strDealerCode = strDealerCode
        ' bStatus is a Boolean, so False is sent explicitly rather than being treated as no filter
        ' on this side.
        inValue.bStatus = bStatus
        Dim retVal As EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag1 = CType(Me, EmailReaderService.ws.wsMainSoap).CustomerAddressListCompressed1(inValue)
        Return retVal.CustomerAddressListCompressedWithActiveFlagResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function CustomerAddressListCompressed1Async(ByVal request As EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag) As System.Threading.Tasks.Task(Of EmailReaderService.ws.CustomerAddressListCompressedWithActiveFlag1) Implements EmailReaderService.ws.wsMainSoap.CustomerAddressListCompressed1Async
        ' Returns the task of the whole CustomerAddressListCompressedWithActiveFlag1 response. The
        ' byte array is read from its result field after awaiting.
        Return MyBase.Channel.CustomerAddressListCompressed1Async(request)
    End Function

End Class
