' Exposes the wsMainSoap SOAP contract as ordinary methods on a WCF ClientBase client, so callers
' can invoke product, pricing, cash-back, kit-fund, supplier and commission operations without
' touching the channel directly. Each operation comes as a blocking method and a Task-returning
' method, and nearly all of them hand their arguments unchanged to MyBase.Channel and return
' whatever the channel returns. ProductCategoryTangibleList1 and ProductCategoryTangibleListByte
' use request and response message objects instead; extra overloads take plain arguments, fill a
' request object, call back through the interface member, and the blocking forms unwrap the result
' field. The only state held is the one channel that ClientBase keeps for this instance, so every
' call shares it, and once that channel is faulted further calls on the same instance fail.
Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Sends DS and the dealer code in a single SOAP request. The DataSet comes back as a separate
    ''' object built from the response, so any changes the service makes appear only in the returned
    ''' DataSet, never in the caller's DS.
    ''' </summary>
    Public Function ProductSynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSave
        ' MyBase.Channel is the contract proxy that ClientBase owns. If the client has not been
        ' opened yet, the first call through it opens the client automatically.
        Return MyBase.Channel.ProductSynchronisingSave(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task without awaiting it, so no continuation runs in this class. The
    ''' result or failure reaches the caller only when the caller awaits the task, and there is no
    ''' cancellation token to stop the call.
    ''' </summary>
    Public Function ProductSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSynchronisingSaveAsync
        Return MyBase.Channel.ProductSynchronisingSaveAsync(DS, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Both strings go out exactly as given. Nothing here checks for Nothing or an empty table
    ''' name, so the service alone decides what such input yields.
    ''' </summary>
    Public Function DbVersion(ByVal strDealerCode As String, ByVal strTableName As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.DbVersion
        Return MyBase.Channel.DbVersion(strDealerCode, strTableName)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of DbVersion. It takes the same two strings in the same order and gives
    ''' the DataSet through the returned task.
    ''' </summary>
    Public Function DbVersionAsync(ByVal strDealerCode As String, ByVal strTableName As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.DbVersionAsync
        Return MyBase.Channel.DbVersionAsync(strDealerCode, strTableName)
    End Function
    
    ''' <summary>
    ''' The dealer code is the only input, so the service's reply depends on nothing else the caller
    ''' can pass here.
    ''' </summary>
    Public Function CountryProductTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CountryProductTypeList
        Return MyBase.Channel.CountryProductTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task-returning form of CountryProductTypeList, forwarded to the channel with no changes.
    ''' </summary>
    Public Function CountryProductTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CountryProductTypeListAsync
        Return MyBase.Channel.CountryProductTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The arguments are positional and must stay in the contract's order: ProductID, then
    ''' PriceTypeID, then dealer code. Both IDs are Integers, so swapping them still compiles but
    ''' queries different data.
    ''' </summary>
    Public Function ProductPriceCountryList(ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountryList
        Return MyBase.Channel.ProductPriceCountryList(ProductID, PriceTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductPriceCountryList, with the same argument order and no local
    ''' processing.
    ''' </summary>
    Public Function ProductPriceCountryListAsync(ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountryListAsync
        Return MyBase.Channel.ProductPriceCountryListAsync(ProductID, PriceTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes Latest before EffectiveDate, whereas ProductPriceCountryForSynchronizing takes them
    ''' the other way round. For product 5, Latest True and date D, the call here is (5, True, D,
    ''' code).
    ''' </summary>
    Public Function ProductPriceCountryListForSetup(ByVal ProductID As Integer, ByVal Latest As Boolean, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountryListForSetup
        Return MyBase.Channel.ProductPriceCountryListForSetup(ProductID, Latest, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning twin of ProductPriceCountryListForSetup, keeping its
    ''' Latest-then-EffectiveDate order.
    ''' </summary>
    Public Function ProductPriceCountryListForSetupAsync(ByVal ProductID As Integer, ByVal Latest As Boolean, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountryListForSetupAsync
        Return MyBase.Channel.ProductPriceCountryListForSetupAsync(ProductID, Latest, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes EffectiveDate before Latest. For product 5, Latest True and date D, the call is (5, D,
    ''' True, code), not the order that ProductPriceCountryListForSetup uses.
    ''' </summary>
    Public Function ProductPriceCountryForSynchronizing(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountryForSynchronizing
        Return MyBase.Channel.ProductPriceCountryForSynchronizing(ProductID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductPriceCountryForSynchronizing, which keeps the
    ''' EffectiveDate-then-Latest order.
    ''' </summary>
    Public Function ProductPriceCountryForSynchronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountryForSynchronizingAsync
        Return MyBase.Channel.ProductPriceCountryForSynchronizingAsync(ProductID, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Uses the operation name exactly as the contract spells it. Renaming it here would stop this
    ''' member from implementing the interface member.
    ''' </summary>
    Public Function ProductCashBackForSyncronizing(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCashBackForSyncronizing
        Return MyBase.Channel.ProductCashBackForSyncronizing(ProductID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart that forwards ProductID, EffectiveDate and dealer code in that
    ''' order.
    ''' </summary>
    Public Function ProductCashBackForSyncronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCashBackForSyncronizingAsync
        Return MyBase.Channel.ProductCashBackForSyncronizingAsync(ProductID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists cash-back data for one product ID. The ID is forwarded as given, with no local check
    ''' for zero or negative values.
    ''' </summary>
    Public Function ProductCashBackList(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCashBackList
        Return MyBase.Channel.ProductCashBackList(ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCashBackList.
    ''' </summary>
    Public Function ProductCashBackListAsync(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCashBackListAsync
        Return MyBase.Channel.ProductCashBackListAsync(ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bIsFuture and iCheckExistance are Integers despite their prefixes. No Boolean-to-number
    ''' conversion happens here, so the caller chooses the exact integer that reaches the service.
    ''' </summary>
    Public Function ProductCashBackSetUpList(ByVal iproductID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCashBackSetUpList
        Return MyBase.Channel.ProductCashBackSetUpList(iproductID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCashBackSetUpList. The two integer flags pass straight through,
    ''' just as in the blocking call.
    ''' </summary>
    Public Function ProductCashBackSetUpListAsync(ByVal iproductID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCashBackSetUpListAsync
        Return MyBase.Channel.ProductCashBackSetUpListAsync(iproductID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Object because the contract declares no narrower type. Callers have to cast the
    ''' result to whatever the service actually sends back.
    ''' </summary>
    Public Function CommissionCalculationForProductCommission(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.CommissionCalculationForProductCommission
        Return MyBase.Channel.CommissionCalculationForProductCommission(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The task's result is also typed Object, so the same casting applies after awaiting.
    ''' </summary>
    Public Function CommissionCalculationForProductCommissionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.CommissionCalculationForProductCommissionAsync
        Return MyBase.Channel.CommissionCalculationForProductCommissionAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the changes DataSet for saving and returns an untyped Object result from the service.
    ''' </summary>
    Public Function ProductPriceCountrySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountrySave
        Return MyBase.Channel.ProductPriceCountrySave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous save of product-price changes, returning a task whose result is an Object.
    ''' </summary>
    Public Function ProductPriceCountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountrySaveAsync
        Return MyBase.Channel.ProductPriceCountrySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Has the same parameters and return type as ProductPriceCountrySave, so only the operation
    ''' name decides which service behaviour runs. Calling one where the other was meant compiles
    ''' without any warning.
    ''' </summary>
    Public Function ProductPriceCountrySaveEffectiveFromNow(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountrySaveEffectiveFromNow
        Return MyBase.Channel.ProductPriceCountrySaveEffectiveFromNow(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductPriceCountrySaveEffectiveFromNow.
    ''' </summary>
    Public Function ProductPriceCountrySaveEffectiveFromNowAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountrySaveEffectiveFromNowAsync
        Return MyBase.Channel.ProductPriceCountrySaveEffectiveFromNowAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The three Decimal amounts are sent separately and unchanged. For example, SellingPrice
    ''' 100.00, TotalTax 20.00 and DiscountAmount 5.00 go out as those three values, because nothing
    ''' here combines or rounds them.
    ''' </summary>
    Public Function SaleOrderDetailPriceUpdate(ByVal SellingPrice As Decimal, ByVal TotalTax As Decimal, ByVal DiscountAmount As Decimal, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailPriceUpdate
        Return MyBase.Channel.SaleOrderDetailPriceUpdate(SellingPrice, TotalTax, DiscountAmount, SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of SaleOrderDetailPriceUpdate, with the same argument order and the same
    ''' Object result.
    ''' </summary>
    Public Function SaleOrderDetailPriceUpdateAsync(ByVal SellingPrice As Decimal, ByVal TotalTax As Decimal, ByVal DiscountAmount As Decimal, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.SaleOrderDetailPriceUpdateAsync
        Return MyBase.Channel.SaleOrderDetailPriceUpdateAsync(SellingPrice, TotalTax, DiscountAmount, SaleOrderDetailID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as the other price saves: a changes DataSet plus dealer code in, and an Object
    ''' result out.
    ''' </summary>
    Public Function ProductPriceCountrySaveBySyncronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountrySaveBySyncronizing
        Return MyBase.Channel.ProductPriceCountrySaveBySyncronizing(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductPriceCountrySaveBySyncronizing.
    ''' </summary>
    Public Function ProductPriceCountrySaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCountrySaveBySyncronizingAsync
        Return MyBase.Channel.ProductPriceCountrySaveBySyncronizingAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves cash-back changes and returns an untyped result that the caller must interpret.
    ''' </summary>
    Public Function ProductCashBackSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.ProductCashBackSave
        Return MyBase.Channel.ProductCashBackSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCashBackSave.
    ''' </summary>
    Public Function ProductCashBackSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.ProductCashBackSaveAsync
        Return MyBase.Channel.ProductCashBackSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reads kit-fund data for one product. It pairs with ProductKitFundSave, which sends the
    ''' edited DataSet back.
    ''' </summary>
    Public Function ProductKitFundList(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductKitFundList
        Return MyBase.Channel.ProductKitFundList(ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductKitFundList.
    ''' </summary>
    Public Function ProductKitFundListAsync(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductKitFundListAsync
        Return MyBase.Channel.ProductKitFundListAsync(ProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns nothing, so a caller can only tell the save succeeded because no exception was
    ''' raised.
    ''' </summary>
    Public Sub ProductKitFundSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) Implements EmailReaderService.ws.wsMainSoap.ProductKitFundSave
        MyBase.Channel.ProductKitFundSave(dsChanges, strDealerCode)
    End Sub
    
    ''' <summary>
    ''' Returns a plain Task with no result value, matching the Sub above. Awaiting it only shows
    ''' completion or failure.
    ''' </summary>
    Public Function ProductKitFundSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task Implements EmailReaderService.ws.wsMainSoap.ProductKitFundSaveAsync
        Return MyBase.Channel.ProductKitFundSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Both the customer ID and the sale-order ID are sent. Neither is checked locally, so a zero
    ''' or missing ID is left for the service to handle.
    ''' </summary>
    Public Function CustomerKitFundSummary(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerKitFundSummary
        Return MyBase.Channel.CustomerKitFundSummary(iCustomerID, iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of CustomerKitFundSummary.
    ''' </summary>
    Public Function CustomerKitFundSummaryAsync(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerKitFundSummaryAsync
        Return MyBase.Channel.CustomerKitFundSummaryAsync(iCustomerID, iSaleOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The date range goes out unchecked. A dtFromDate later than dtToDate is sent as given, and
    ''' the service decides the result.
    ''' </summary>
    Public Function CustomerKitFundStatement(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerKitFundStatement
        Return MyBase.Channel.CustomerKitFundStatement(iCustomerID, dtFromDate, dtToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of CustomerKitFundStatement, keeping the from-then-to date order.
    ''' </summary>
    Public Function CustomerKitFundStatementAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerKitFundStatementAsync
        Return MyBase.Channel.CustomerKitFundStatementAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the Object-returning saves, this save returns a DataSet, which is a new object and
    ''' not the dsKitFundCreditNote that was passed in.
    ''' </summary>
    Public Function KitFundCreditNoteSave(ByVal dsKitFundCreditNote As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.KitFundCreditNoteSave
        Return MyBase.Channel.KitFundCreditNoteSave(dsKitFundCreditNote, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of KitFundCreditNoteSave.
    ''' </summary>
    Public Function KitFundCreditNoteSaveAsync(ByVal dsKitFundCreditNote As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.KitFundCreditNoteSaveAsync
        Return MyBase.Channel.KitFundCreditNoteSaveAsync(dsKitFundCreditNote, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same request and result shape as ProductCashBackSave, but it reaches a different contract
    ''' operation.
    ''' </summary>
    Public Function ProductCashBackSaveBySyncronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.ProductCashBackSaveBySyncronizing
        Return MyBase.Channel.ProductCashBackSaveBySyncronizing(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCashBackSaveBySyncronizing.
    ''' </summary>
    Public Function ProductCashBackSaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.ProductCashBackSaveBySyncronizingAsync
        Return MyBase.Channel.ProductCashBackSaveBySyncronizingAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes two dealer-code strings, SearchingDealerCode second and strDealerCode third. Because
    ''' both are Strings, swapping them compiles silently but changes which dealer is searched.
    ''' </summary>
    Public Function ProductSupplierListForSynchronizing(ByVal iProductID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierListForSynchronizing
        Return MyBase.Channel.ProductSupplierListForSynchronizing(iProductID, SearchingDealerCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form with the same two-string order.
    ''' </summary>
    Public Function ProductSupplierListForSynchronizingAsync(ByVal iProductID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierListForSynchronizingAsync
        Return MyBase.Channel.ProductSupplierListForSynchronizingAsync(iProductID, SearchingDealerCode, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The simplest supplier lookup here, keyed only by product ID and dealer code.
    ''' </summary>
    Public Function ProductSupplierList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierList
        Return MyBase.Channel.ProductSupplierList(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductSupplierList.
    ''' </summary>
    Public Function ProductSupplierListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierListAsync
        Return MyBase.Channel.ProductSupplierListAsync(iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes product first and supplier second. ProductCommissionBySupplierList uses the reverse
    ''' order for the same two Integer IDs.
    ''' </summary>
    Public Function ProductSupplierListAlt(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierListAlt
        Return MyBase.Channel.ProductSupplierListAlt(iProductID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductSupplierListAlt.
    ''' </summary>
    Public Function ProductSupplierListAltAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierListAltAsync
        Return MyBase.Channel.ProductSupplierListAltAsync(iProductID, iSupplierID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Seven positional arguments: four Integer IDs, a Boolean Active, the product name text, then
    ''' the dealer code. No filter is checked or defaulted here.
    ''' </summary>
    Public Function ProductSupplierSearch(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSupplierSearch
        Return MyBase.Channel.ProductSupplierSearch(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductSupplierSearch, with identical argument order.
    ''' </summary>
    Public Function ProductSupplierSearchAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSupplierSearchAsync
        Return MyBase.Channel.ProductSupplierSearchAsync(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Starts with CountryID where ProductSupplierSearch starts with ProductID, and has no name
    ''' filter. The Integer arguments are easy to misplace, since the compiler cannot tell them
    ''' apart.
    ''' </summary>
    Public Function ListProductwithProductSupplier(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProductwithProductSupplier
        Return MyBase.Channel.ListProductwithProductSupplier(CountryID, SupplierID, DepartmentID, ProductCategoryID, Active, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ListProductwithProductSupplier.
    ''' </summary>
    Public Function ListProductwithProductSupplierAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProductwithProductSupplierAsync
        Return MyBase.Channel.ListProductwithProductSupplierAsync(CountryID, SupplierID, DepartmentID, ProductCategoryID, Active, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Country, product and supplier-type IDs plus the Active flag are forwarded in that order.
    ''' </summary>
    Public Function ListSuppliersWithSuppliedProduct(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierTypeID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListSuppliersWithSuppliedProduct
        Return MyBase.Channel.ListSuppliersWithSuppliedProduct(CountryID, ProductID, SupplierTypeID, Active, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ListSuppliersWithSuppliedProduct.
    ''' </summary>
    Public Function ListSuppliersWithSuppliedProductAsync(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierTypeID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListSuppliersWithSuppliedProductAsync
        Return MyBase.Channel.ListSuppliersWithSuppliedProductAsync(CountryID, ProductID, SupplierTypeID, Active, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Supplier ID comes first and product ID second, the opposite of ProductSupplierListAlt. For
    ''' supplier 7 and product 3, the call is (7, 3, code).
    ''' </summary>
    Public Function ProductCommissionBySupplierList(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCommissionBySupplierList
        Return MyBase.Channel.ProductCommissionBySupplierList(iSupplierID, iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form, with the same supplier-then-product order.
    ''' </summary>
    Public Function ProductCommissionBySupplierListAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCommissionBySupplierListAsync
        Return MyBase.Channel.ProductCommissionBySupplierListAsync(iSupplierID, iProductID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code and returns the full tracking DataSet.
    ''' </summary>
    Public Function ProductClassTrackingList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassTrackingList
        Return MyBase.Channel.ProductClassTrackingList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductClassTrackingList.
    ''' </summary>
    Public Function ProductClassTrackingListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassTrackingListAsync
        Return MyBase.Channel.ProductClassTrackingListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Narrows the tracking list to one product class ID.
    ''' </summary>
    Public Function ProductClassTrackingListForClass(ByVal ProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductClassTrackingListForClass
        Return MyBase.Channel.ProductClassTrackingListForClass(ProductClassID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductClassTrackingListForClass.
    ''' </summary>
    Public Function ProductClassTrackingListForClassAsync(ByVal ProductClassID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductClassTrackingListForClassAsync
        Return MyBase.Channel.ProductClassTrackingListForClassAsync(ProductClassID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Five Integer arguments precede the dealer code, and ConnectionDuration is forwarded as a raw
    ''' Integer with no range check.
    ''' </summary>
    Public Function ProductPriceCommissionCashBackList(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal ConnectionDuration As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductPriceCommissionCashBackList
        Return MyBase.Channel.ProductPriceCommissionCashBackList(CountryID, ProductID, SupplierID, SiteID, ConnectionDuration, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductPriceCommissionCashBackList.
    ''' </summary>
    Public Function ProductPriceCommissionCashBackListAsync(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal ConnectionDuration As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductPriceCommissionCashBackListAsync
        Return MyBase.Channel.ProductPriceCommissionCashBackListAsync(CountryID, ProductID, SupplierID, SiteID, ConnectionDuration, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Category list for one ProductCategoryID. The ID goes out unchanged, so any special meaning
    ''' of zero is left to the service.
    ''' </summary>
    Public Function ProductCategoryList(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryList
        Return MyBase.Channel.ProductCategoryList(ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategoryList.
    ''' </summary>
    Public Function ProductCategoryListAsync(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListAsync
        Return MyBase.Channel.ProductCategoryListAsync(ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bIntangible is an Integer, not a Boolean, so the caller's number is sent as it is.
    ''' </summary>
    Public Function ProductCategoryListforTransfer(ByVal ProductCategoryID As Integer, ByVal bIntangible As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListforTransfer
        Return MyBase.Channel.ProductCategoryListforTransfer(ProductCategoryID, bIntangible, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryListforTransfer.
    ''' </summary>
    Public Function ProductCategoryListforTransferAsync(ByVal ProductCategoryID As Integer, ByVal bIntangible As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListforTransferAsync
        Return MyBase.Channel.ProductCategoryListforTransferAsync(ProductCategoryID, bIntangible, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards supplier, country, network and product-type numbers in that fixed order.
    ''' </summary>
    Public Function ProductCategoryListForSupplier_Network(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListForSupplier_Network
        Return MyBase.Channel.ProductCategoryListForSupplier_Network(SupplierID, CountryID, NetworkID, ProductType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategoryListForSupplier_Network.
    ''' </summary>
    Public Function ProductCategoryListForSupplier_NetworkAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListForSupplier_NetworkAsync
        Return MyBase.Channel.ProductCategoryListForSupplier_NetworkAsync(SupplierID, CountryID, NetworkID, ProductType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The variant without an Active flag. ProductCategoryTangibleList1 below adds bActive through
    ''' a request object.
    ''' </summary>
    Public Function ProductCategoryTangibleList(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryTangibleList
        Return MyBase.Channel.ProductCategoryTangibleList(SupplierID, CountryID, ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryTangibleList.
    ''' </summary>
    Public Function ProductCategoryTangibleListAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryTangibleListAsync
        Return MyBase.Channel.ProductCategoryTangibleListAsync(SupplierID, CountryID, ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-form member that implements the interface. EditorBrowsableState.Advanced can hide it
    ''' from IntelliSense, which steers callers toward the plain-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductCategoryTangibleList1(ByVal request As EmailReaderService.ws.ProductCategoryTangibleActiveList) As EmailReaderService.ws.ProductCategoryTangibleActiveList1 Implements EmailReaderService.ws.wsMainSoap.ProductCategoryTangibleList1
        ' Sends the request object unchanged and returns the whole response object, without
        ' unwrapping it.
        Return MyBase.Channel.ProductCategoryTangibleList1(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that is not part of the interface, so code holding only a wsMainSoap
    ''' reference cannot see it. Here strDealerCode comes before bActive, not last as in most
    ''' methods.
    ''' </summary>
    Public Function ProductCategoryTangibleList1(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean) As System.Data.DataSet
        ' A fresh request object is built on every call, so nothing carries over between calls.
        Dim inValue As EmailReaderService.ws.ProductCategoryTangibleActiveList = New EmailReaderService.ws.ProductCategoryTangibleActiveList()
        ' Each argument is copied into its matching request field. A field left unassigned would
        ' keep its default value in the outgoing message.
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.strDealerCode = strDealerCode
        inValue.bActive = bActive
        ' The cast sends the call through the interface mapping to the message-form member above,
        ' the same path external interface callers take, and then on to the channel.
        Dim retVal As EmailReaderService.ws.ProductCategoryTangibleActiveList1 = CType(Me,EmailReaderService.ws.wsMainSoap).ProductCategoryTangibleList1(inValue)
        ' Returns only the result field of the response; nothing else in the response object
        ' reaches the caller.
        Return retVal.ProductCategoryTangibleActiveListResult
    End Function
    
    ''' <summary>
    ''' Asynchronous message-form member, hidden the same way as its blocking twin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductCategoryTangibleList1Async(ByVal request As EmailReaderService.ws.ProductCategoryTangibleActiveList) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductCategoryTangibleActiveList1) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryTangibleList1Async
        ' Returns the channel's task for the whole response object.
        Return MyBase.Channel.ProductCategoryTangibleList1Async(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this returns a task of the whole response, so after awaiting,
    ''' the caller reads ProductCategoryTangibleActiveListResult itself.
    ''' </summary>
    Public Function ProductCategoryTangibleList1Async(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductCategoryTangibleActiveList1)
        ' Fills the request exactly as the blocking overload does, with the same five fields.
        Dim inValue As EmailReaderService.ws.ProductCategoryTangibleActiveList = New EmailReaderService.ws.ProductCategoryTangibleActiveList()
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.strDealerCode = strDealerCode
        inValue.bActive = bActive
        ' The call goes through the interface so it reaches the message-form async member, which
        ' forwards to the channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductCategoryTangibleList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code, with no filter arguments.
    ''' </summary>
    Public Function ReconciliationTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ReconciliationTypeList
        Return MyBase.Channel.ReconciliationTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ReconciliationTypeList.
    ''' </summary>
    Public Function ReconciliationTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ReconciliationTypeListAsync
        Return MyBase.Channel.ReconciliationTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Message-form member for the Byte variant. It is hidden from IntelliSense like the other
    ''' message-form members and forwards its request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductCategoryTangibleListByte(ByVal request As EmailReaderService.ws.ProductCategoryTangibleListByteRequest) As EmailReaderService.ws.ProductCategoryTangibleListByteResponse Implements EmailReaderService.ws.wsMainSoap.ProductCategoryTangibleListByte
        Return MyBase.Channel.ProductCategoryTangibleListByte(request)
    End Function
    
    ''' <summary>
    ''' Returns a raw Byte array taken from the response. No decoding or conversion happens in this
    ''' class.
    ''' </summary>
    Public Function ProductCategoryTangibleListByte(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As Byte()
        ' Only four fields are set here; this request has no Active flag.
        Dim inValue As EmailReaderService.ws.ProductCategoryTangibleListByteRequest = New EmailReaderService.ws.ProductCategoryTangibleListByteRequest()
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.strDealerCode = strDealerCode
        ' Goes through the interface mapping to the message-form member, the same route
        ' ProductCategoryTangibleList1 uses.
        Dim retVal As EmailReaderService.ws.ProductCategoryTangibleListByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ProductCategoryTangibleListByte(inValue)
        ' Returns the array held in the response's result field as it is.
        Return retVal.ProductCategoryTangibleListByteResult
    End Function
    
    ''' <summary>
    ''' Asynchronous message-form member for the Byte variant.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ProductCategoryTangibleListByteAsync(ByVal request As EmailReaderService.ws.ProductCategoryTangibleListByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductCategoryTangibleListByteResponse) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryTangibleListByteAsync
        Return MyBase.Channel.ProductCategoryTangibleListByteAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the whole response rather than of Byte(), so the caller reads
    ''' ProductCategoryTangibleListByteResult after awaiting.
    ''' </summary>
    Public Function ProductCategoryTangibleListByteAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ProductCategoryTangibleListByteResponse)
        Dim inValue As EmailReaderService.ws.ProductCategoryTangibleListByteRequest = New EmailReaderService.ws.ProductCategoryTangibleListByteRequest()
        inValue.SupplierID = SupplierID
        inValue.CountryID = CountryID
        inValue.ProductCategoryID = ProductCategoryID
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface to the async message-form member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ProductCategoryTangibleListByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Takes only supplier and country, unlike the network-aware variant, which adds NetworkID and
    ''' ProductType.
    ''' </summary>
    Public Function ProductCategoryListForSupplier(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListForSupplier
        Return MyBase.Channel.ProductCategoryListForSupplier(SupplierID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryListForSupplier.
    ''' </summary>
    Public Function ProductCategoryListForSupplierAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryListForSupplierAsync
        Return MyBase.Channel.ProductCategoryListForSupplierAsync(SupplierID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Active is an Integer here, while the other searches take a Boolean, so the caller supplies
    ''' the numeric value that is sent.
    ''' </summary>
    Public Function ProductCategorySearch(ByVal Name As String, ByVal DepartmentID As Integer, ByVal Active As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategorySearch
        Return MyBase.Channel.ProductCategorySearch(Name, DepartmentID, Active, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategorySearch.
    ''' </summary>
    Public Function ProductCategorySearchAsync(ByVal Name As String, ByVal DepartmentID As Integer, ByVal Active As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategorySearchAsync
        Return MyBase.Channel.ProductCategorySearchAsync(Name, DepartmentID, Active, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns Boolean, so a caller can test the save outcome without casting, unlike the
    ''' Object-returning saves.
    ''' </summary>
    Public Function ProductCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductCategorySave
        Return MyBase.Channel.ProductCategorySave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategorySave.
    ''' </summary>
    Public Function ProductCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductCategorySaveAsync
        Return MyBase.Channel.ProductCategorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same input as ProductCategorySave, but it returns a DataSet from the service instead of a
    ''' Boolean.
    ''' </summary>
    Public Function ProductCategorySaveAndReturn(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategorySaveAndReturn
        Return MyBase.Channel.ProductCategorySaveAndReturn(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategorySaveAndReturn.
    ''' </summary>
    Public Function ProductCategorySaveAndReturnAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategorySaveAndReturnAsync
        Return MyBase.Channel.ProductCategorySaveAndReturnAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reads payment terms for one category and country. It pairs with
    ''' ProductCategoryCashBackPaymentTermSave, which takes the same two IDs.
    ''' </summary>
    Public Function ProductCategoryCashBackPaymentTermList(ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCashBackPaymentTermList
        Return MyBase.Channel.ProductCategoryCashBackPaymentTermList(ProductCategoryID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryCashBackPaymentTermList.
    ''' </summary>
    Public Function ProductCategoryCashBackPaymentTermListAsync(ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCashBackPaymentTermListAsync
        Return MyBase.Channel.ProductCategoryCashBackPaymentTermListAsync(ProductCategoryID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the changes DataSet together with the category and country IDs, in that order, and
    ''' returns a new DataSet.
    ''' </summary>
    Public Function ProductCategoryCashBackPaymentTermSave(ByVal dsChanges As System.Data.DataSet, ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCashBackPaymentTermSave
        Return MyBase.Channel.ProductCategoryCashBackPaymentTermSave(dsChanges, ProductCategoryID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the payment-term save.
    ''' </summary>
    Public Function ProductCategoryCashBackPaymentTermSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCashBackPaymentTermSaveAsync
        Return MyBase.Channel.ProductCategoryCashBackPaymentTermSaveAsync(dsChanges, ProductCategoryID, CountryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Search, List and Info below all share this exact signature, so only the operation name tells
    ''' them apart, and calling the wrong one still compiles.
    ''' </summary>
    Public Function ProductCategoryCommissionSearch(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionSearch
        Return MyBase.Channel.ProductCategoryCommissionSearch(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryCommissionSearch.
    ''' </summary>
    Public Function ProductCategoryCommissionSearchAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionSearchAsync
        Return MyBase.Channel.ProductCategoryCommissionSearchAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same arguments as ProductCategoryCommissionSearch, but sent to a different operation.
    ''' </summary>
    Public Function ProductCategoryCommissionList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionList
        Return MyBase.Channel.ProductCategoryCommissionList(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategoryCommissionList.
    ''' </summary>
    Public Function ProductCategoryCommissionListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionListAsync
        Return MyBase.Channel.ProductCategoryCommissionListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The third operation with the country, supplier, category and date signature.
    ''' </summary>
    Public Function ProductCategoryCommissionInfo(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionInfo
        Return MyBase.Channel.ProductCategoryCommissionInfo(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryCommissionInfo.
    ''' </summary>
    Public Function ProductCategoryCommissionInfoAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionInfoAsync
        Return MyBase.Channel.ProductCategoryCommissionInfoAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Order: category ID, searching dealer code, FirstCommissionStructure, EffectiveDate, Latest,
    ''' dealer code. Swapping the two strings or the two Booleans compiles but changes the query.
    ''' </summary>
    Public Function ProductCategoryCommissionForSynchronizing(ByVal ProductCategoryID As Integer, ByVal SearchingDealerCode As String, ByVal FirstCommissionStructure As Boolean, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionForSynchronizing
        Return MyBase.Channel.ProductCategoryCommissionForSynchronizing(ProductCategoryID, SearchingDealerCode, FirstCommissionStructure, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form, with the same six-argument order.
    ''' </summary>
    Public Function ProductCategoryCommissionForSynchronizingAsync(ByVal ProductCategoryID As Integer, ByVal SearchingDealerCode As String, ByVal FirstCommissionStructure As Boolean, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionForSynchronizingAsync
        Return MyBase.Channel.ProductCategoryCommissionForSynchronizingAsync(ProductCategoryID, SearchingDealerCode, FirstCommissionStructure, EffectiveDate, Latest, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lists commissions for one category only, with no date or supplier filter.
    ''' </summary>
    Public Function ProductCategoryCommissionListForCategory(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionListForCategory
        Return MyBase.Channel.ProductCategoryCommissionListForCategory(ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryCommissionListForCategory.
    ''' </summary>
    Public Function ProductCategoryCommissionListForCategoryAsync(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionListForCategoryAsync
        Return MyBase.Channel.ProductCategoryCommissionListForCategoryAsync(ProductCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by a commission ID, not a category ID.
    ''' </summary>
    Public Function ProductCategoryCommissionElementList(ByVal ProductCategoryCommissionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionElementList
        Return MyBase.Channel.ProductCategoryCommissionElementList(ProductCategoryCommissionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategoryCommissionElementList.
    ''' </summary>
    Public Function ProductCategoryCommissionElementListAsync(ByVal ProductCategoryCommissionID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionElementListAsync
        Return MyBase.Channel.ProductCategoryCommissionElementListAsync(ProductCategoryCommissionID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by a single element ID, one level below ProductCategoryCommissionElementList.
    ''' </summary>
    Public Function ProductCategoryCommissionElementListForID(ByVal ProductCategoryCommissionElementID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionElementListForID
        Return MyBase.Channel.ProductCategoryCommissionElementListForID(ProductCategoryCommissionElementID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryCommissionElementListForID.
    ''' </summary>
    Public Function ProductCategoryCommissionElementListForIDAsync(ByVal ProductCategoryCommissionElementID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionElementListForIDAsync
        Return MyBase.Channel.ProductCategoryCommissionElementListForIDAsync(ProductCategoryCommissionElementID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Boolean-returning save for commission changes, matching ProductCategorySave in shape.
    ''' </summary>
    Public Function ProductCategoryCommissionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionSave
        Return MyBase.Channel.ProductCategoryCommissionSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategoryCommissionSave.
    ''' </summary>
    Public Function ProductCategoryCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionSaveAsync
        Return MyBase.Channel.ProductCategoryCommissionSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes only the dealer code.
    ''' </summary>
    Public Function ListProductCategoryCommissionRule(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListProductCategoryCommissionRule
        Return MyBase.Channel.ListProductCategoryCommissionRule(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ListProductCategoryCommissionRule.
    ''' </summary>
    Public Function ListProductCategoryCommissionRuleAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListProductCategoryCommissionRuleAsync
        Return MyBase.Channel.ListProductCategoryCommissionRuleAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Adds a Boolean bFuture after EffectiveDate to the four-filter signature used by the
    ''' commission search methods.
    ''' </summary>
    Public Function ProductCategoryCommissionDetailList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionDetailList
        Return MyBase.Channel.ProductCategoryCommissionDetailList(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of ProductCategoryCommissionDetailList.
    ''' </summary>
    Public Function ProductCategoryCommissionDetailListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionDetailListAsync
        Return MyBase.Channel.ProductCategoryCommissionDetailListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode)
    End Function
    
    ''' <summary>
    ''' ProductID sits between EffectiveDate and bFuture, not next to the other IDs. For product 9,
    ''' the call is (country, supplier, category, date, 9, bFuture, code).
    ''' </summary>
    Public Function ProductCategoryCommissionListByProduct(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal ProductID As Integer, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionListByProduct
        Return MyBase.Channel.ProductCategoryCommissionListByProduct(CountryID, SupplierID, ProductCategoryID, EffectiveDate, ProductID, bFuture, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Task-returning form of ProductCategoryCommissionListByProduct, with the same argument order.
    ''' </summary>
    Public Function ProductCategoryCommissionListByProductAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal ProductID As Integer, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductCategoryCommissionListByProductAsync
        Return MyBase.Channel.ProductCategoryCommissionListByProductAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, ProductID, bFuture, strDealerCode)
    End Function
End Class
