' Provides a typed client for a SOAP service whose operations list, search, save and delete
' product, price, commission, tariff, bar code, download schedule and synchronising records. Each
' operation is a thin pass-through: the method hands its arguments unchanged to the channel held
' by the ClientBase base class and returns whatever the channel returns. The endpoint, binding and
' message format therefore come from how the base was constructed and configured, not from this
' class. Operations come in pairs, a blocking one and an Async one returning a Task, and both use
' the same channel instance. The two download schedule list operations also have convenience
' overloads that pack plain arguments into a request message, send it through the interface
' member, and unpack the reply.
Option Strict On
Option Explicit On



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Visual Basic maps interface members by the Implements clause, not by matching names, so this
    ''' method could be renamed locally as long as the clause still names
    ''' wsMainSoap.ProductPriceList. Arguments reach the service in the order written here. No ID is
    ''' range-checked on the client side, so zero or negative values are sent unchanged and the
    ''' service decides what they mean.
    ''' </summary>
    Public Function ProductPriceList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceList
        ' Channel comes from the ClientBase base and is shared by every method of this instance.
        ' The base opens it on first use if needed. Any communication error or SOAP fault reaches
        ' the caller as an exception, since nothing here catches it. If the channel itself enters
        ' the Faulted state, later calls on this same client fail as well.
        Return MyBase.Channel.ProductPriceList(iProductID, iCountryID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Hands back the channel's Task directly instead of awaiting it, so this method returns
    ''' without waiting for the reply. Exceptions from the call appear only when the Task is awaited
    ''' or its result is read. The blocking and Async variants use the same channel, so mixing them
    ''' on one client shares that channel's state.
    ''' </summary>
    Public Function ProductPriceListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceListAsync
        Return MyBase.Channel.ProductPriceListAsync(iProductID, iCountryID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds an application ID and a dealer ID to the ProductPriceList arguments. The integer
    ''' iDealerID and the string strDealerCode are separate fields on the wire, and the client does
    ''' not check that they agree. For example, (5, 2, 1, 9, 30, code) sends product 5, country 2,
    ''' site 1, application 9 and dealer 30, in that order.
    ''' </summary>
    Public Function ProductPriceListWithPriceBook(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iApplicationID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceListWithPriceBook
        Return MyBase.Channel.ProductPriceListWithPriceBook(iProductID, iCountryID, iSiteID, iApplicationID, iDealerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Its argument list matches the blocking overload exactly. A change to one signature must
    ''' therefore be made to the other, and to both interface members named in the Implements
    ''' clauses.
    ''' </summary>
    Public Function ProductPriceListWithPriceBookAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iApplicationID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceListWithPriceBookAsync
        Return MyBase.Channel.ProductPriceListWithPriceBookAsync(iProductID, iCountryID, iSiteID, iApplicationID, iDealerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter is named ProductID, without the i prefix used elsewhere, but it is still the
    ''' first positional argument. Calling PrePayTariffs(42, code) sends 42 and then code, and
    ''' returns the service's DataSet unchanged.
    ''' </summary>
    Public Function PrePayTariffs(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.PrePayTariffs
        Return MyBase.Channel.PrePayTariffs(ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same two arguments as PrePayTariffs; the returned Task completes with the DataSet once the
    ''' reply arrives.
    ''' </summary>
    Public Function PrePayTariffsAsync(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.PrePayTariffsAsync
        Return MyBase.Channel.PrePayTariffsAsync(ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EffectiveDate is a Date value type and cannot be null. Passing Nothing yields Date.MinValue,
    ''' which the service receives as a real date, not as a missing value. bFuture is a plain
    ''' Boolean passed through with no client-side meaning attached.
    ''' </summary>
    Public Function ProductPriceDetailList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceDetailList
        Return MyBase.Channel.ProductPriceDetailList(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode)
    End Function
    
    Public Function ProductPriceDetailListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceDetailListAsync
        Return MyBase.Channel.ProductPriceDetailListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike most operations here, strDealerCode is not the last parameter; it comes before
    ''' SerchIn, Department and bWithVat. Both strDealerCode and SerchIn are String and sit next to
    ''' each other, so swapping them in a positional call still compiles under Option Strict and
    ''' sends the wrong values. Named arguments avoid that when calling this method.
    ''' </summary>
    Public Function ProductPriceWithCommissionList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal SerchIn As String, ByVal Department As Integer, ByVal bWithVat As Boolean) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceWithCommissionList
        Return MyBase.Channel.ProductPriceWithCommissionList(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, SerchIn, Department, bWithVat)
    End Function
    
    ''' <summary>
    ''' Same nine arguments in the same order as the blocking overload, including strDealerCode
    ''' before SerchIn.
    ''' </summary>
    Public Function ProductPriceWithCommissionListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal SerchIn As String, ByVal Department As Integer, ByVal bWithVat As Boolean) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceWithCommissionListAsync
        Return MyBase.Channel.ProductPriceWithCommissionListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, SerchIn, Department, bWithVat)
    End Function
    
    ''' <summary>
    ''' Takes a single global product ID. Compare ProductListForGlobalListID below, which takes
    ''' several IDs packed into one string.
    ''' </summary>
    Public Function ProductListForGlobalID(ByVal iGlobalProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductListForGlobalID
        Return MyBase.Channel.ProductListForGlobalID(iGlobalProductID, strDealerCode)
    End Function
    
    Public Function ProductListForGlobalIDAsync(ByVal iGlobalProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductListForGlobalIDAsync
        Return MyBase.Channel.ProductListForGlobalIDAsync(iGlobalProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' GlobalProductIDList is a single String, so the format and separator of the ID list are
    ''' whatever the service expects. The client does no splitting, trimming or validation before
    ''' sending it.
    ''' </summary>
    Public Function ProductListForGlobalListID(ByVal GlobalProductIDList As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductListForGlobalListID
        Return MyBase.Channel.ProductListForGlobalListID(GlobalProductIDList, strDealerCode)
    End Function
    
    Public Function ProductListForGlobalListIDAsync(ByVal GlobalProductIDList As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductListForGlobalListIDAsync
        Return MyBase.Channel.ProductListForGlobalListIDAsync(GlobalProductIDList, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards the synchronising ID unchanged. The same kind of ID is also taken by
    ''' SynchronisedList, and as iSynchronisingID by the three Synchronised...List operations
    ''' further down.
    ''' </summary>
    Public Function ProductListForSyncronisingID(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductListForSyncronisingID
        Return MyBase.Channel.ProductListForSyncronisingID(iSynchronisingID, strDealerCode)
    End Function
    
    Public Function ProductListForSyncronisingIDAsync(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductListForSyncronisingIDAsync
        Return MyBase.Channel.ProductListForSyncronisingIDAsync(iSynchronisingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a single product ID plus the dealer code. Whatever data the reply holds is assembled
    ''' by the service; this method adds nothing to the DataSet it returns.
    ''' </summary>
    Public Function ProductListwithLookupData(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductListwithLookupData
        Return MyBase.Channel.ProductListwithLookupData(iProductID, strDealerCode)
    End Function
    
    Public Function ProductListwithLookupDataAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductListwithLookupDataAsync
        Return MyBase.Channel.ProductListwithLookupDataAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iIsTariff is an Integer, not a Boolean, so the caller passes a number and the client
    ''' forwards it without mapping it to true or false. Three integers come before the dealer code,
    ''' in the order attribute, attribute category, iIsTariff. A positional swap among them compiles
    ''' without complaint.
    ''' </summary>
    Public Function AttributeListForProduct(ByVal iAttributeID As Integer, ByVal iAttributeCategoryID As Integer, ByVal iIsTariff As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AttributeListForProduct
        Return MyBase.Channel.AttributeListForProduct(iAttributeID, iAttributeCategoryID, iIsTariff, strDealerCode)
    End Function
    
    Public Function AttributeListForProductAsync(ByVal iAttributeID As Integer, ByVal iAttributeCategoryID As Integer, ByVal iIsTariff As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AttributeListForProductAsync
        Return MyBase.Channel.AttributeListForProductAsync(iAttributeID, iAttributeCategoryID, iIsTariff, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ProductTypeID is the only key sent besides the dealer code.
    ''' </summary>
    Public Function AttributeListForProductType(ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AttributeListForProductType
        Return MyBase.Channel.AttributeListForProductType(ProductTypeID, strDealerCode)
    End Function
    
    Public Function AttributeListForProductTypeAsync(ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AttributeListForProductTypeAsync
        Return MyBase.Channel.AttributeListForProductTypeAsync(ProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of changes and returns a DataSet from the service. Code that needs the saved
    ''' state should read the returned set rather than assume the call altered dsChanges.
    ''' </summary>
    Public Function ProductSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSave
        Return MyBase.Channel.ProductSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task yields the service's DataSet; until it completes, the caller has no saved state to
    ''' read.
    ''' </summary>
    Public Function ProductSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSaveAsync
        Return MyBase.Channel.ProductSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Here EffectiveDate is second and CountryID third, an order different from
    ''' ProductPriceDetailList, where CountryID comes first. The compiler catches a swap of the Date
    ''' with an ID, because the types differ. It does not catch a swap of CountryID and iSiteID,
    ''' since both are Integer.
    ''' </summary>
    Public Function ProductListForAddOn(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal CountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductListForAddOn
        Return MyBase.Channel.ProductListForAddOn(ProductID, EffectiveDate, CountryID, iSiteID, strDealerCode)
    End Function
    
    Public Function ProductListForAddOnAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal CountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductListForAddOnAsync
        Return MyBase.Channel.ProductListForAddOnAsync(ProductID, EffectiveDate, CountryID, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Like ProductSave, but with a site ID placed between the change set and the dealer code.
    ''' </summary>
    Public Function ProductSaveFromAddOn(ByVal dsChanges As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSaveFromAddOn
        Return MyBase.Channel.ProductSaveFromAddOn(dsChanges, iSiteID, strDealerCode)
    End Function
    
    Public Function ProductSaveFromAddOnAsync(ByVal dsChanges As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSaveFromAddOnAsync
        Return MyBase.Channel.ProductSaveFromAddOnAsync(dsChanges, iSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns an Integer from the service instead of a DataSet. dtUpdatedDate is supplied by the
    ''' caller and is not taken from the clock here, so the service sees whatever timestamp the
    ''' caller passes.
    ''' </summary>
    Public Function ProductsSaveByCategory(ByVal iProductCategoryID As Integer, ByVal iReplenishingFormulaID As Integer, ByVal iUpdatedEmployeeID As Integer, ByVal dtUpdatedDate As Date, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.ProductsSaveByCategory
        Return MyBase.Channel.ProductsSaveByCategory(iProductCategoryID, iReplenishingFormulaID, iUpdatedEmployeeID, dtUpdatedDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task(Of Integer) carries the same integer result as the blocking form once the reply
    ''' arrives.
    ''' </summary>
    Public Function ProductsSaveByCategoryAsync(ByVal iProductCategoryID As Integer, ByVal iReplenishingFormulaID As Integer, ByVal iUpdatedEmployeeID As Integer, ByVal dtUpdatedDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.ProductsSaveByCategoryAsync
        Return MyBase.Channel.ProductsSaveByCategoryAsync(iProductCategoryID, iReplenishingFormulaID, iUpdatedEmployeeID, dtUpdatedDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a product ID and dealer code only; the attribute rows come back as the service's
    ''' DataSet.
    ''' </summary>
    Public Function ProductAttributeList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductAttributeList
        Return MyBase.Channel.ProductAttributeList(iProductID, strDealerCode)
    End Function
    
    Public Function ProductAttributeListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductAttributeListAsync
        Return MyBase.Channel.ProductAttributeListAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The lowercase name matches the contract member it implements. The Boolean result comes from
    ''' the service and is returned untouched, so a False reply is not turned into an exception
    ''' here.
    ''' </summary>
    Public Function productdelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.productdelete
        Return MyBase.Channel.productdelete(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task(Of Boolean) completes with the service's flag; failures, as opposed to a False
    ''' result, surface only on await.
    ''' </summary>
    Public Function productdeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.productdeleteAsync
        Return MyBase.Channel.productdeleteAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Latest is a Boolean sent alongside EffectiveDate. How the two combine is decided by the
    ''' service; the client only forwards them in the order supplier, date, flag, dealer code.
    ''' </summary>
    Public Function ProductCommissionCountryforSynchronizing(ByVal ProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryforSynchronizing
        Return MyBase.Channel.ProductCommissionCountryforSynchronizing(ProductSupplierID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    Public Function ProductCommissionCountryforSynchronizingAsync(ByVal ProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryforSynchronizingAsync
        Return MyBase.Channel.ProductCommissionCountryforSynchronizingAsync(ProductSupplierID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes eight arguments, with one String, TrackableNo, in fourth place among the integers. The
    ''' three Integer IDs before it and the two after it can be swapped among themselves without a
    ''' compile error, so positional calls need care. WithConnected is forwarded as a plain Boolean.
    ''' </summary>
    Public Function DispatchedItemDetails(ByVal ProductID As Integer, ByVal CustomerID As Integer, ByVal ChannelID As Integer, ByVal TrackableNo As String, ByVal ProductClassID As Integer, ByVal TrackableItemID As Integer, ByVal WithConnected As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DispatchedItemDetails
        Return MyBase.Channel.DispatchedItemDetails(ProductID, CustomerID, ChannelID, TrackableNo, ProductClassID, TrackableItemID, WithConnected, strDealerCode)
    End Function
    
    Public Function DispatchedItemDetailsAsync(ByVal ProductID As Integer, ByVal CustomerID As Integer, ByVal ChannelID As Integer, ByVal TrackableNo As String, ByVal ProductClassID As Integer, ByVal TrackableItemID As Integer, ByVal WithConnected As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DispatchedItemDetailsAsync
        Return MyBase.Channel.DispatchedItemDetailsAsync(ProductID, CustomerID, ChannelID, TrackableNo, ProductClassID, TrackableItemID, WithConnected, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the product supplier ID. The next operation adds an effective date before the
    ''' dealer code.
    ''' </summary>
    Public Function ProductCommissionCountryListForID(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryListForID
        Return MyBase.Channel.ProductCommissionCountryListForID(iProductSupplierID, strDealerCode)
    End Function
    
    Public Function ProductCommissionCountryListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryListForIDAsync
        Return MyBase.Channel.ProductCommissionCountryListForIDAsync(iProductSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same as ProductCommissionCountryListForID, plus an EffectiveDate that is always sent, since
    ''' Date cannot be null.
    ''' </summary>
    Public Function ProductCommissionCountryListForIDandEffectiveDate(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryListForIDandEffectiveDate
        Return MyBase.Channel.ProductCommissionCountryListForIDandEffectiveDate(iProductSupplierID, EffectiveDate, strDealerCode)
    End Function
    
    Public Function ProductCommissionCountryListForIDandEffectiveDateAsync(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryListForIDandEffectiveDateAsync
        Return MyBase.Channel.ProductCommissionCountryListForIDandEffectiveDateAsync(iProductSupplierID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This operation and ListProductCommissionCountry below share their first five parameters.
    ''' This one takes iCheckExistance as an Integer in sixth place; the other takes a Boolean
    ''' bFuture. They are separate service operations, so choosing the wrong one changes which
    ''' operation runs, not just a flag.
    ''' </summary>
    Public Function ProductCommissionCountryList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryList
        Return MyBase.Channel.ProductCommissionCountryList(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, iCheckExistance, strDealerCode)
    End Function
    
    Public Function ProductCommissionCountryListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryListAsync
        Return MyBase.Channel.ProductCommissionCountryListAsync(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, iCheckExistance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bFuture here is Boolean, in the same position where ProductCommissionCountryList takes the
    ''' Integer iCheckExistance.
    ''' </summary>
    Public Function ListProductCommissionCountry(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProductCommissionCountry
        Return MyBase.Channel.ListProductCommissionCountry(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, bFuture, strDealerCode)
    End Function
    
    Public Function ListProductCommissionCountryAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProductCommissionCountryAsync
        Return MyBase.Channel.ListProductCommissionCountryAsync(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, bFuture, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Three commission save operations follow, each returning only a Boolean. This one and
    ''' SaveProductCommissionCountry take identical arguments, while ProductCommissionCountrySave
    ''' adds bNewSupplier. Callers therefore choose the operation by name, because the first two
    ''' cannot be told apart by signature.
    ''' </summary>
    Public Function SaveProductCommissionCountryForSynchronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaveProductCommissionCountryForSynchronizing
        Return MyBase.Channel.SaveProductCommissionCountryForSynchronizing(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveProductCommissionCountryForSynchronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaveProductCommissionCountryForSynchronizingAsync
        Return MyBase.Channel.SaveProductCommissionCountryForSynchronizingAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same signature as SaveProductCommissionCountryForSynchronizing, but it calls a different
    ''' service operation.
    ''' </summary>
    Public Function SaveProductCommissionCountry(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaveProductCommissionCountry
        Return MyBase.Channel.SaveProductCommissionCountry(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveProductCommissionCountryAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaveProductCommissionCountryAsync
        Return MyBase.Channel.SaveProductCommissionCountryAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bNewSupplier sits between the change set and the dealer code and is forwarded unchanged.
    ''' </summary>
    Public Function ProductCommissionCountrySave(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountrySave
        Return MyBase.Channel.ProductCommissionCountrySave(dsChanges, bNewSupplier, strDealerCode)
    End Function
    
    Public Function ProductCommissionCountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountrySaveAsync
        Return MyBase.Channel.ProductCommissionCountrySaveAsync(dsChanges, bNewSupplier, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Identifies the rows to delete by product, supplier, country and effective date, in that
    ''' order. Three of these are Integers, so a swapped positional argument still compiles and
    ''' targets different rows. The Boolean result is the only signal returned.
    ''' </summary>
    Public Function ProductCommissionCountryDelete(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryDelete
        Return MyBase.Channel.ProductCommissionCountryDelete(iProductID, iSupplierID, iCountryID, dtEffectiveDate, strDealerCode)
    End Function
    
    Public Function ProductCommissionCountryDeleteAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductCommissionCountryDeleteAsync
        Return MyBase.Channel.ProductCommissionCountryDeleteAsync(iProductID, iSupplierID, iCountryID, dtEffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the change set and the product ID it belongs to. The product ID is a separate
    ''' argument, and the client does not check it against any IDs inside dsChanges.
    ''' </summary>
    Public Function ProductBarCodeSave(ByVal dsChanges As System.Data.DataSet, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductBarCodeSave
        Return MyBase.Channel.ProductBarCodeSave(dsChanges, iProductID, strDealerCode)
    End Function
    
    Public Function ProductBarCodeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductBarCodeSaveAsync
        Return MyBase.Channel.ProductBarCodeSaveAsync(dsChanges, iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists bar codes by product ID; pairs with ProductBarCodeSave above, which takes the same ID
    ''' as its second argument.
    ''' </summary>
    Public Function ProductBarCodeList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductBarCodeList
        Return MyBase.Channel.ProductBarCodeList(iProductID, strDealerCode)
    End Function
    
    Public Function ProductBarCodeListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductBarCodeListAsync
        Return MyBase.Channel.ProductBarCodeListAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by product class ID, not by product ID as most neighbouring operations are.
    ''' </summary>
    Public Function ProductClassTaxRateList(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassTaxRateList
        Return MyBase.Channel.ProductClassTaxRateList(iProductClassID, strDealerCode)
    End Function
    
    Public Function ProductClassTaxRateListAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassTaxRateListAsync
        Return MyBase.Channel.ProductClassTaxRateListAsync(iProductClassID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bFuture is declared Integer here, unlike the Boolean bFuture of ProductPriceDetailList.
    ''' Under Option Strict, a Boolean cannot be passed to it without an explicit conversion,
    ''' because Boolean-to-Integer is a narrowing conversion.
    ''' </summary>
    Public Function ProductPriceSetUpList(ByVal iProductID As Integer, ByVal isupplierID As Integer, ByVal dEffectiveDate As Date, ByVal bFuture As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceSetUpList
        Return MyBase.Channel.ProductPriceSetUpList(iProductID, isupplierID, dEffectiveDate, bFuture, strDealerCode)
    End Function
    
    Public Function ProductPriceSetUpListAsync(ByVal iProductID As Integer, ByVal isupplierID As Integer, ByVal dEffectiveDate As Date, ByVal bFuture As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceSetUpListAsync
        Return MyBase.Channel.ProductPriceSetUpListAsync(iProductID, isupplierID, dEffectiveDate, bFuture, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The selected date comes first, before the product and product type IDs. This differs from
    ''' most operations in this class, which start with an ID.
    ''' </summary>
    Public Function ProductPriceCheckEffectiveDate(ByVal dtSelectedDate As Date, ByVal iProductID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceCheckEffectiveDate
        Return MyBase.Channel.ProductPriceCheckEffectiveDate(dtSelectedDate, iProductID, ProductTypeID, strDealerCode)
    End Function
    
    Public Function ProductPriceCheckEffectiveDateAsync(ByVal dtSelectedDate As Date, ByVal iProductID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCheckEffectiveDateAsync
        Return MyBase.Channel.ProductPriceCheckEffectiveDateAsync(dtSelectedDate, iProductID, ProductTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike ProductPriceCheckEffectiveDate, it takes no date from the caller, only the product ID
    ''' and PriceTypeID.
    ''' </summary>
    Public Function ProductPriceCheckEffectiveDateServer(ByVal iProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceCheckEffectiveDateServer
        Return MyBase.Channel.ProductPriceCheckEffectiveDateServer(iProductID, PriceTypeID, strDealerCode)
    End Function
    
    Public Function ProductPriceCheckEffectiveDateServerAsync(ByVal iProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCheckEffectiveDateServerAsync
        Return MyBase.Channel.ProductPriceCheckEffectiveDateServerAsync(iProductID, PriceTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The trackable number is a String, so leading zeros and letters are kept exactly as given and
    ''' sent unchanged.
    ''' </summary>
    Public Function ProductSearchByTrackableNumber(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchByTrackableNumber
        Return MyBase.Channel.ProductSearchByTrackableNumber(sTrackableNumber, strDealerCode)
    End Function
    
    Public Function ProductSearchByTrackableNumberAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchByTrackableNumberAsync
        Return MyBase.Channel.ProductSearchByTrackableNumberAsync(sTrackableNumber, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends free text, a category name and iRestrictiveLevel. The text is not split, escaped or
    ''' trimmed here, so the search syntax and the meaning of the level belong entirely to the
    ''' service.
    ''' </summary>
    Public Function ProductSearchFullText(ByVal sNameAsWordPhraseSentence As String, ByVal sProductCategoryName As String, ByVal iRestrictiveLevel As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSearchFullText
        Return MyBase.Channel.ProductSearchFullText(sNameAsWordPhraseSentence, sProductCategoryName, iRestrictiveLevel, strDealerCode)
    End Function
    
    Public Function ProductSearchFullTextAsync(ByVal sNameAsWordPhraseSentence As String, ByVal sProductCategoryName As String, ByVal iRestrictiveLevel As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSearchFullTextAsync
        Return MyBase.Channel.ProductSearchFullTextAsync(sNameAsWordPhraseSentence, sProductCategoryName, iRestrictiveLevel, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes a product ID and dealer code; the returned DataSet is passed straight back to the
    ''' caller.
    ''' </summary>
    Public Function GetTariffDetails(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetTariffDetails
        Return MyBase.Channel.GetTariffDetails(iProductID, strDealerCode)
    End Function
    
    Public Function GetTariffDetailsAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetTariffDetailsAsync
        Return MyBase.Channel.GetTariffDetailsAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as GetTariffDetails, but it calls a separate service operation.
    ''' </summary>
    Public Function TariffProductList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TariffProductList
        Return MyBase.Channel.TariffProductList(iProductID, strDealerCode)
    End Function
    
    Public Function TariffProductListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TariffProductListAsync
        Return MyBase.Channel.TariffProductListAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a whole product DataSet rather than an ID and returns a DataSet. Any result the
    ''' service derives arrives only through the return value.
    ''' </summary>
    Public Function TariffProductFindProductClass(ByVal dsProduct As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TariffProductFindProductClass
        Return MyBase.Channel.TariffProductFindProductClass(dsProduct, strDealerCode)
    End Function
    
    Public Function TariffProductFindProductClassAsync(ByVal dsProduct As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TariffProductFindProductClassAsync
        Return MyBase.Channel.TariffProductFindProductClassAsync(dsProduct, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves the product DataSet. As with the other save calls, the caller should use the returned
    ''' set for the outcome.
    ''' </summary>
    Public Function TariffProductSave(ByVal dsProduct As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.TariffProductSave
        Return MyBase.Channel.TariffProductSave(dsProduct, strDealerCode)
    End Function
    
    Public Function TariffProductSaveAsync(ByVal dsProduct As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.TariffProductSaveAsync
        Return MyBase.Channel.TariffProductSaveAsync(dsProduct, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by connection definition ID, the same kind of ID that
    ''' ConnectionDefinitionSynchronisingSave works with at the end of the class.
    ''' </summary>
    Public Function AdditionalCommissionProductList(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AdditionalCommissionProductList
        Return MyBase.Channel.AdditionalCommissionProductList(iConnectionDefinitionID, strDealerCode)
    End Function
    
    Public Function AdditionalCommissionProductListAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AdditionalCommissionProductListAsync
        Return MyBase.Channel.AdditionalCommissionProductListAsync(iConnectionDefinitionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two dealer codes travel in this call: LocalDealerCode in second place and strDealerCode
    ''' last. Both are Strings, so reversing them compiles and sends each one in the other's slot.
    ''' </summary>
    Public Function LastRepositorySynchronisedDetails(ByVal iSynchronisedType As Integer, ByVal LocalDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LastRepositorySynchronisedDetails
        Return MyBase.Channel.LastRepositorySynchronisedDetails(iSynchronisedType, LocalDealerCode, strDealerCode)
    End Function
    
    Public Function LastRepositorySynchronisedDetailsAsync(ByVal iSynchronisedType As Integer, ByVal LocalDealerCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LastRepositorySynchronisedDetailsAsync
        Return MyBase.Channel.LastRepositorySynchronisedDetailsAsync(iSynchronisedType, LocalDealerCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same as LastRepositorySynchronisedDetails, without the LocalDealerCode argument.
    ''' </summary>
    Public Function LastSynchronisedDetails(ByVal iSynchronisedType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LastSynchronisedDetails
        Return MyBase.Channel.LastSynchronisedDetails(iSynchronisedType, strDealerCode)
    End Function
    
    Public Function LastSynchronisedDetailsAsync(ByVal iSynchronisedType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LastSynchronisedDetailsAsync
        Return MyBase.Channel.LastSynchronisedDetailsAsync(iSynchronisedType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes the synchronising ID that the Synchronised...List operations below also take as their
    ''' second argument.
    ''' </summary>
    Public Function SynchronisedList(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SynchronisedList
        Return MyBase.Channel.SynchronisedList(iSynchronisingID, strDealerCode)
    End Function
    
    Public Function SynchronisedListAsync(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SynchronisedListAsync
        Return MyBase.Channel.SynchronisedListAsync(iSynchronisingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Advanced editor state hides this member from ordinary IntelliSense listings. This is the
    ''' message-level form, which takes and returns wrapper objects; the overload that follows it is
    ''' the plain-parameter form.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductDownLoadScheduleList(ByVal request As EmailReaderService.ws.ProductDownLoadScheduleListForDate) As EmailReaderService.ws.ProductDownLoadScheduleListForDate1 Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleList
        ' Sends the whole request object, whose ScheduleDateTime and strDealerCode fields go on
        ' the wire, and returns the reply wrapper without unpacking it.
        Return MyBase.Channel.ProductDownLoadScheduleList(request)
    End Function
    
    ''' <summary>
    ''' This convenience overload has no Implements clause, so it is not part of wsMainSoap. It
    ''' builds the request, calls the interface member and unwraps the reply into a DataSet.
    ''' </summary>
    Public Function ProductDownLoadScheduleList(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet
        ' A new request object is created for each call, so separate calls never share request
        ' state.
        Dim inValue As EmailReaderService.ws.ProductDownLoadScheduleListForDate = New EmailReaderService.ws.ProductDownLoadScheduleListForDate()
        inValue.ScheduleDateTime = ScheduleDateTime
        inValue.strDealerCode = strDealerCode
        ' Casting Me to wsMainSoap routes the call through the interface, which the Implements
        ' clause maps to the request-object overload above; that overload then forwards to the
        ' channel.
        Dim retVal As EmailReaderService.ws.ProductDownLoadScheduleListForDate1 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductDownLoadScheduleList(inValue)
        ' Only the ProductDownLoadScheduleListForDateResult field is returned; the rest of the
        ' reply wrapper is dropped.
        Return retVal.ProductDownLoadScheduleListForDateResult
    End Function
    
    ''' <summary>
    ''' The Async message-level form, also hidden by the Advanced editor state. It returns the
    ''' channel's Task of the reply wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductDownLoadScheduleListAsync(ByVal request As EmailReaderService.ws.ProductDownLoadScheduleListForDate) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductDownLoadScheduleListForDate1) Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleListAsync
        Return MyBase.Channel.ProductDownLoadScheduleListAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking convenience overload, this returns a Task of the reply wrapper, not a
    ''' Task of DataSet. After awaiting it, the caller must read
    ''' ProductDownLoadScheduleListForDateResult to get the data.
    ''' </summary>
    Public Function ProductDownLoadScheduleListAsync(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductDownLoadScheduleListForDate1)
        Dim inValue As EmailReaderService.ws.ProductDownLoadScheduleListForDate = New EmailReaderService.ws.ProductDownLoadScheduleListForDate()
        inValue.ScheduleDateTime = ScheduleDateTime
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface to the message-level Async member and returns its Task
        ' without awaiting it.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductDownLoadScheduleListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' A second download schedule list operation, distinguished by the suffix 1 and by its request
    ''' type, which carries a schedule ID instead of a date. The Advanced editor state hides it as
    ''' well.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductDownLoadScheduleList1(ByVal request As EmailReaderService.ws.ProductDownLoadScheduleListRequest) As EmailReaderService.ws.ProductDownLoadScheduleListResponse Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleList1
        ' Forwards the request wrapper and returns the response wrapper as received.
        Return MyBase.Channel.ProductDownLoadScheduleList1(request)
    End Function
    
    ''' <summary>
    ''' Example: ProductDownLoadScheduleList1(7, code) builds a request with
    ''' iProductDownLoadScheduleID set to 7 and that dealer code, sends it, and returns
    ''' ProductDownLoadScheduleListResult from the reply.
    ''' </summary>
    Public Function ProductDownLoadScheduleList1(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.ProductDownLoadScheduleListRequest = New EmailReaderService.ws.ProductDownLoadScheduleListRequest()
        inValue.iProductDownLoadScheduleID = iProductDownLoadScheduleID
        inValue.strDealerCode = strDealerCode
        ' The cast to the interface makes the call land in the request-object
        ' ProductDownLoadScheduleList1 member, which forwards to the channel.
        Dim retVal As EmailReaderService.ws.ProductDownLoadScheduleListResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductDownLoadScheduleList1(inValue)
        ' Unwraps the reply, so callers of this overload get a DataSet instead of the response
        ' wrapper.
        Return retVal.ProductDownLoadScheduleListResult
    End Function
    
    ''' <summary>
    ''' The Async message-level form for the schedule-ID request; it returns the channel's Task
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductDownLoadScheduleList1Async(ByVal request As EmailReaderService.ws.ProductDownLoadScheduleListRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductDownLoadScheduleListResponse) Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleList1Async
        Return MyBase.Channel.ProductDownLoadScheduleList1Async(request)
    End Function
    
    ''' <summary>
    ''' As with the other Async convenience overload, the Task holds the reply wrapper, so callers
    ''' read ProductDownLoadScheduleListResult themselves after awaiting.
    ''' </summary>
    Public Function ProductDownLoadScheduleList1Async(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductDownLoadScheduleListResponse)
        Dim inValue As EmailReaderService.ws.ProductDownLoadScheduleListRequest = New EmailReaderService.ws.ProductDownLoadScheduleListRequest()
        inValue.iProductDownLoadScheduleID = iProductDownLoadScheduleID
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface member, as the blocking convenience overload does, without
        ' awaiting the Task.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductDownLoadScheduleList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Saves schedule rows from DS and returns the service's DataSet; the list, search and delete
    ''' operations around it address schedules by their schedule ID.
    ''' </summary>
    Public Function ProductDownLoadScheduleSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleSave
        Return MyBase.Channel.ProductDownLoadScheduleSave(DS, strDealerCode)
    End Function
    
    Public Function ProductDownLoadScheduleSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleSaveAsync
        Return MyBase.Channel.ProductDownLoadScheduleSaveAsync(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes nine search arguments. ScheduleDateFrom and ScheduleDateto must both be supplied,
    ''' because Date is not nullable. The four leading Integers can be swapped without a compile
    ''' error, so their order must follow the declaration. ProductCodeORName is a single String sent
    ''' as given.
    ''' </summary>
    Public Function ProductDownLoadScheduleSearch(ByVal ProductDownLoadScheduleID As Integer, ByVal EmpoyeeID As Integer, ByVal DepartmentID As Integer, ByVal categoryID As Integer, ByVal ScheduleDateFrom As Date, ByVal ScheduleDateto As Date, ByVal ProductCodeORName As String, ByVal bDownLoadingCompleted As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleSearch
        Return MyBase.Channel.ProductDownLoadScheduleSearch(ProductDownLoadScheduleID, EmpoyeeID, DepartmentID, categoryID, ScheduleDateFrom, ScheduleDateto, ProductCodeORName, bDownLoadingCompleted, strDealerCode)
    End Function
    
    Public Function ProductDownLoadScheduleSearchAsync(ByVal ProductDownLoadScheduleID As Integer, ByVal EmpoyeeID As Integer, ByVal DepartmentID As Integer, ByVal categoryID As Integer, ByVal ScheduleDateFrom As Date, ByVal ScheduleDateto As Date, ByVal ProductCodeORName As String, ByVal bDownLoadingCompleted As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleSearchAsync
        Return MyBase.Channel.ProductDownLoadScheduleSearchAsync(ProductDownLoadScheduleID, EmpoyeeID, DepartmentID, categoryID, ScheduleDateFrom, ScheduleDateto, ProductCodeORName, bDownLoadingCompleted, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This is the only Sub in the class. The operation returns no value, so success is signalled
    ''' only by the absence of an exception.
    ''' </summary>
    Public Sub ProductDownLoadScheduleDelete(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleDelete
        MyBase.Channel.ProductDownLoadScheduleDelete(iProductDownLoadScheduleID, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Returns a non-generic Task to match the Sub above. Awaiting it surfaces any failure, but
    ''' there is no result to read.
    ''' </summary>
    Public Function ProductDownLoadScheduleDeleteAsync(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.ProductDownLoadScheduleDeleteAsync
        Return MyBase.Channel.ProductDownLoadScheduleDeleteAsync(iProductDownLoadScheduleID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves synchronising rows from DS and returns the service's DataSet. The supplier and
    ''' connection definition saves below have the same shape.
    ''' </summary>
    Public Function SynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SynchronisingSave
        Return MyBase.Channel.SynchronisingSave(DS, strDealerCode)
    End Function
    
    Public Function SynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SynchronisingSaveAsync
        Return MyBase.Channel.SynchronisingSaveAsync(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The first argument is the supplier synchronising ID and the second the parent synchronising
    ''' ID. Both are Integers, so callers must keep their order.
    ''' </summary>
    Public Function SynchronisedSupplierList(ByVal iSupplierSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SynchronisedSupplierList
        Return MyBase.Channel.SynchronisedSupplierList(iSupplierSynchronisingID, iSynchronisingID, strDealerCode)
    End Function
    
    Public Function SynchronisedSupplierListAsync(ByVal iSupplierSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SynchronisedSupplierListAsync
        Return MyBase.Channel.SynchronisedSupplierListAsync(iSupplierSynchronisingID, iSynchronisingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as SynchronisedSupplierList, keyed by a connection definition synchronising ID
    ''' followed by the parent synchronising ID.
    ''' </summary>
    Public Function SynchronisedConnectionDefinitionList(ByVal iConnectionDefinitionSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SynchronisedConnectionDefinitionList
        Return MyBase.Channel.SynchronisedConnectionDefinitionList(iConnectionDefinitionSynchronisingID, iSynchronisingID, strDealerCode)
    End Function
    
    Public Function SynchronisedConnectionDefinitionListAsync(ByVal iConnectionDefinitionSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SynchronisedConnectionDefinitionListAsync
        Return MyBase.Channel.SynchronisedConnectionDefinitionListAsync(iConnectionDefinitionSynchronisingID, iSynchronisingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape again, with the product synchronising ID first and the parent synchronising ID
    ''' second.
    ''' </summary>
    Public Function SynchronisedProductList(ByVal iProductSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SynchronisedProductList
        Return MyBase.Channel.SynchronisedProductList(iProductSynchronisingID, iSynchronisingID, strDealerCode)
    End Function
    
    Public Function SynchronisedProductListAsync(ByVal iProductSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SynchronisedProductListAsync
        Return MyBase.Channel.SynchronisedProductListAsync(iProductSynchronisingID, iSynchronisingID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves supplier synchronising rows. Like the other save calls, its outcome comes back only as
    ''' the returned DataSet.
    ''' </summary>
    Public Function SupplierSynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SupplierSynchronisingSave
        Return MyBase.Channel.SupplierSynchronisingSave(DS, strDealerCode)
    End Function
    
    Public Function SupplierSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SupplierSynchronisingSaveAsync
        Return MyBase.Channel.SupplierSynchronisingSaveAsync(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves connection definition synchronising rows from DS and returns the service's DataSet
    ''' unchanged.
    ''' </summary>
    Public Function ConnectionDefinitionSynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionSynchronisingSave
        Return MyBase.Channel.ConnectionDefinitionSynchronisingSave(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task completes with the same DataSet the blocking form returns, and any fault appears
    ''' when it is awaited.
    ''' </summary>
    Public Function ConnectionDefinitionSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ConnectionDefinitionSynchronisingSaveAsync
        Return MyBase.Channel.ConnectionDefinitionSynchronisingSaveAsync(DS, strDealerCode)
    End Function
End Class
