
' Sends calls from this program to the wsMainSoap SOAP service over the one WCF channel that
' ClientBase holds for the instance, and keeps no other state. Pass-through members implement the
' interface and hand their arguments straight to MyBase.Channel. Request-form members, marked
' EditorBrowsable Advanced, take and return whole message objects. Flat overloads outside the
' interface fill a new request, then call back through Me cast to wsMainSoap so the request-form
' member runs. The synchronous ones unwrap the result, while the asynchronous ones return the task
' of the whole response. No call order is needed, as ClientBase opens the channel on first use.
Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' This flat overload is not part of the interface, so it has no Implements clause. It packs
    ''' thirteen arguments into one request message, sends that message through the interface
    ''' member, and returns only the DataSet result. Three Integer IDs and six Booleans sit next to
    ''' each other, so a swapped positional argument still compiles; named arguments are safer here.
    ''' </summary>
    Public Function SaleOrderRetailSaveAndReturnMinimum(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal bPopulateInvoiceDetails As Boolean, ByVal bPopulateInvoicePayments As Boolean) As System.Data.DataSet
        ' A new request object is built on every call, so concurrent calls on one client never
        ' share a message.
        Dim inValue As EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumRequest = New EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumRequest()
        ' Array assignment stores the caller's reference and copies nothing. The bytes are read
        ' only when the message is serialized for the channel.
        inValue.bytChanges = bytChanges
        inValue.bytInvoiceChanges = bytInvoiceChanges
        ' Both flags are copied as given. Nothing here rejects any combination of layaway and
        ' return, including both set to True.
        inValue.bIsLayawaySale = bIsLayawaySale
        inValue.bIsSaleReturn = bIsSaleReturn
        inValue.iLoginSiteID = iLoginSiteID
        inValue.iLoginEmployeeID = iLoginEmployeeID
        inValue.iWorkstationID = iWorkstationID
        inValue.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
        ' This ID is sent whatever bIsSaleReturn holds. For a normal sale the caller's value, for
        ' example 0, still goes over the wire.
        inValue.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        ' Nothing is sent if this is Nothing; the string is placed in the message unchanged, with
        ' no trimming or validation.
        inValue.strDealerCode = strDealerCode
        inValue.bPopulateInvoiceDetails = bPopulateInvoiceDetails
        inValue.bPopulateInvoicePayments = bPopulateInvoicePayments
        ' Casting Me to wsMainSoap makes the call resolve to whichever member implements the
        ' interface operation, not to this flat overload. That keeps every synchronous path going
        ' through the same request-form entry point. The cast cannot fail, because the class
        ' implements the interface.
        Dim retVal As EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderRetailSaveAndReturnMinimum(inValue)
        ' Only the result member is handed back. The response wrapper itself is dropped, so
        ' callers of this overload never see it.
        Return retVal.SaleOrderRetailSaveAndReturnMinimumResult
    End Function
    
    ''' <summary>
    ''' This request-form member is marked EditorBrowsable Advanced, so editors can hide it from
    ''' default completion lists. It is the interface implementation that the flat async overload
    ''' reaches through its cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaleOrderRetailSaveAndReturnMinimumAsync(ByVal request As EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumResponse) Implements EmailReaderService.ws.wsMainSoap.SaleOrderRetailSaveAndReturnMinimumAsync
        ' The channel's task is returned as is, without Await. Completion and any faults are seen
        ' by whoever awaits the result.
        Return MyBase.Channel.SaleOrderRetailSaveAndReturnMinimumAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this one returns the task of the full response wrapper
    ''' rather than the DataSet. After awaiting, callers must read
    ''' SaleOrderRetailSaveAndReturnMinimumResult themselves.
    ''' </summary>
    Public Function SaleOrderRetailSaveAndReturnMinimumAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal bPopulateInvoiceDetails As Boolean, ByVal bPopulateInvoicePayments As Boolean) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumResponse)
        ' This field-by-field fill must stay in step with the synchronous overload above. A field
        ' added to one and not the other would make the two paths send different messages.
        Dim inValue As EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumRequest = New EmailReaderService.ws.SaleOrderRetailSaveAndReturnMinimumRequest()
        inValue.bytChanges = bytChanges
        inValue.bytInvoiceChanges = bytInvoiceChanges
        inValue.bIsLayawaySale = bIsLayawaySale
        inValue.bIsSaleReturn = bIsSaleReturn
        inValue.iLoginSiteID = iLoginSiteID
        inValue.iLoginEmployeeID = iLoginEmployeeID
        inValue.iWorkstationID = iWorkstationID
        inValue.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
        inValue.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
        inValue.bCalculateStaffCommission = bCalculateStaffCommission
        inValue.strDealerCode = strDealerCode
        inValue.bPopulateInvoiceDetails = bPopulateInvoiceDetails
        inValue.bPopulateInvoicePayments = bPopulateInvoicePayments
        ' The cast dispatches to the request-form async member above, which forwards to
        ' MyBase.Channel. The chain is: flat overload, then interface member, then channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaleOrderRetailSaveAndReturnMinimumAsync(inValue)
    End Function
    
    ''' <summary>
    ''' From here on, pass-through members have the same signature as the interface operation and
    ''' forward their arguments unchanged. The Implements clause binds each one, so renaming the
    ''' method does not break dispatch, but changing its parameters does.
    ''' </summary>
    Public Function CampaignProcessingOrderTypeList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignProcessingOrderTypeList
        ' MyBase.Channel is the proxy ClientBase creates for this instance. A SOAP fault raises
        ' FaultException, and transport errors raise communication or timeout exceptions. After
        ' such an error the client can be left Faulted and unusable, so a new instance is needed.
        Return MyBase.Channel.CampaignProcessingOrderTypeList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The async variant returns the channel's task directly and does no work after it completes.
    ''' </summary>
    Public Function CampaignProcessingOrderTypeListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignProcessingOrderTypeListAsync
        Return MyBase.Channel.CampaignProcessingOrderTypeListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' CampaignID and strDealerCode go through positionally in the order the interface declares.
    ''' </summary>
    Public Function ListCampaignProspectListEmail(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCampaignProspectListEmail
        Return MyBase.Channel.ListCampaignProspectListEmail(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin carries the same two arguments as the synchronous call and yields the same
    ''' DataSet once the task completes.
    ''' </summary>
    Public Function ListCampaignProspectListEmailAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCampaignProspectListEmailAsync
        Return MyBase.Channel.ListCampaignProspectListEmailAsync(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Two Integer parameters come first, so swapping CampaignID and LoggedInUserID compiles but
    ''' sends the wrong values.
    ''' </summary>
    Public Function ListCampaignProspectListAllocatedEmail(ByVal CampaignID As Integer, ByVal LoggedInUserID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCampaignProspectListAllocatedEmail
        Return MyBase.Channel.ListCampaignProspectListAllocatedEmail(CampaignID, LoggedInUserID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards the three arguments unchanged.
    ''' </summary>
    Public Function ListCampaignProspectListAllocatedEmailAsync(ByVal CampaignID As Integer, ByVal LoggedInUserID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCampaignProspectListAllocatedEmailAsync
        Return MyBase.Channel.ListCampaignProspectListAllocatedEmailAsync(CampaignID, LoggedInUserID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Integer result from the service is passed back as received; no status check is done
    ''' here. The two Integer IDs are easy to swap positionally.
    ''' </summary>
    Public Function DeleteCustomizableReportTemplate(ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.DeleteCustomizableReportTemplate
        Return MyBase.Channel.DeleteCustomizableReportTemplate(CustomizableReportTemplateID, CustomizableReportTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The task of Integer comes straight from the channel without being inspected.
    ''' </summary>
    Public Function DeleteCustomizableReportTemplateAsync(ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.DeleteCustomizableReportTemplateAsync
        Return MyBase.Channel.DeleteCustomizableReportTemplateAsync(CustomizableReportTemplateID, CustomizableReportTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CustomerID and the dealer code are forwarded unchanged; the DataSet is whatever the service
    ''' returns.
    ''' </summary>
    Public Function CustomerCreditReferencesList(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCreditReferencesList
        Return MyBase.Channel.CustomerCreditReferencesList(CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards the same two arguments.
    ''' </summary>
    Public Function CustomerCreditReferencesListAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCreditReferencesListAsync
        Return MyBase.Channel.CustomerCreditReferencesListAsync(CustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This request-form synchronous member implements the interface operation. The flat
    ''' GetSaleOrderListForPO below reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSaleOrderListForPO(ByVal request As EmailReaderService.ws.GetSaleOrderListForPORequest) As EmailReaderService.ws.GetSaleOrderListForPOResponse Implements EmailReaderService.ws.wsMainSoap.GetSaleOrderListForPO
        Return MyBase.Channel.GetSaleOrderListForPO(request)
    End Function
    
    ''' <summary>
    ''' This flat overload takes seventeen arguments, with several strings and Integers in a row and
    ''' two adjacent Dates, so a positional mix-up compiles silently. It returns the result as a
    ''' Byte array, not a DataSet. The spelling of sCustomerOrderReferenece must match the request's
    ''' member name.
    ''' </summary>
    Public Function GetSaleOrderListForPO(ByVal sCustomerOrderReferenece As String, ByVal iSaleOrderStatusID As Integer, ByVal sInvoiceReference As String, ByVal sCustomerName As String, ByVal bStartWith As Boolean, ByVal sNote As String, ByVal sPostCode As String, ByVal sCustomerCode As String, ByVal iChannelID As Integer, ByVal iSupplierResponseStatus As Integer, ByVal sProductCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iEmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As Byte()
        ' A fresh request is built per call, as in every flat overload in this class.
        Dim inValue As EmailReaderService.ws.GetSaleOrderListForPORequest = New EmailReaderService.ws.GetSaleOrderListForPORequest()
        inValue.sCustomerOrderReferenece = sCustomerOrderReferenece
        inValue.iSaleOrderStatusID = iSaleOrderStatusID
        inValue.sInvoiceReference = sInvoiceReference
        inValue.sCustomerName = sCustomerName
        ' bStartWith is sent only as a flag; no string matching happens on the client.
        inValue.bStartWith = bStartWith
        inValue.sNote = sNote
        inValue.sPostCode = sPostCode
        inValue.sCustomerCode = sCustomerCode
        inValue.iChannelID = iChannelID
        inValue.iSupplierResponseStatus = iSupplierResponseStatus
        inValue.sProductCode = sProductCode
        ' Date is a value type, so passing Nothing sends Date.MinValue rather than leaving the
        ' field empty.
        inValue.dtFromDate = dtFromDate
        inValue.dtToDate = dtToDate
        inValue.iEmployeeID = iEmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.iSiteID = iSiteID
        inValue.strDealerCode = strDealerCode
        ' The interface cast routes to the request-form member above, which forwards to the
        ' channel.
        Dim retVal As EmailReaderService.ws.GetSaleOrderListForPOResponse = CType(Me,EmailReaderService.ws.wsMainSoap).GetSaleOrderListForPO(inValue)
        ' The Byte array result is returned as received. If the service sends no array, the caller
        ' gets Nothing.
        Return retVal.GetSaleOrderListForPOResult
    End Function
    
    ''' <summary>
    ''' This request-form async member implements the interface and returns the channel's task of
    ''' the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSaleOrderListForPOAsync(ByVal request As EmailReaderService.ws.GetSaleOrderListForPORequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetSaleOrderListForPOResponse) Implements EmailReaderService.ws.wsMainSoap.GetSaleOrderListForPOAsync
        Return MyBase.Channel.GetSaleOrderListForPOAsync(request)
    End Function
    
    ''' <summary>
    ''' This overload returns the task of GetSaleOrderListForPOResponse, not of a Byte array. After
    ''' awaiting, callers read GetSaleOrderListForPOResult themselves.
    ''' </summary>
    Public Function GetSaleOrderListForPOAsync(ByVal sCustomerOrderReferenece As String, ByVal iSaleOrderStatusID As Integer, ByVal sInvoiceReference As String, ByVal sCustomerName As String, ByVal bStartWith As Boolean, ByVal sNote As String, ByVal sPostCode As String, ByVal sCustomerCode As String, ByVal iChannelID As Integer, ByVal iSupplierResponseStatus As Integer, ByVal sProductCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iEmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetSaleOrderListForPOResponse)
        ' Keep this fill identical to the synchronous overload so both paths send the same
        ' seventeen fields.
        Dim inValue As EmailReaderService.ws.GetSaleOrderListForPORequest = New EmailReaderService.ws.GetSaleOrderListForPORequest()
        inValue.sCustomerOrderReferenece = sCustomerOrderReferenece
        inValue.iSaleOrderStatusID = iSaleOrderStatusID
        inValue.sInvoiceReference = sInvoiceReference
        inValue.sCustomerName = sCustomerName
        inValue.bStartWith = bStartWith
        inValue.sNote = sNote
        inValue.sPostCode = sPostCode
        inValue.sCustomerCode = sCustomerCode
        inValue.iChannelID = iChannelID
        inValue.iSupplierResponseStatus = iSupplierResponseStatus
        inValue.sProductCode = sProductCode
        inValue.dtFromDate = dtFromDate
        inValue.dtToDate = dtToDate
        inValue.iEmployeeID = iEmployeeID
        inValue.iSaleOrderTypeID = iSaleOrderTypeID
        inValue.iSiteID = iSiteID
        inValue.strDealerCode = strDealerCode
        ' This dispatches through the interface to the request-form async member, which calls
        ' MyBase.Channel.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).GetSaleOrderListForPOAsync(inValue)
    End Function
    
    ''' <summary>
    ''' RepairOrderID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function RepairOrderSelectForToken(ByVal RepairOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RepairOrderSelectForToken
        Return MyBase.Channel.RepairOrderSelectForToken(RepairOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards the same two arguments.
    ''' </summary>
    Public Function RepairOrderSelectForTokenAsync(ByVal RepairOrderID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RepairOrderSelectForTokenAsync
        Return MyBase.Channel.RepairOrderSelectForTokenAsync(RepairOrderID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten positional arguments go through in interface order. employeeID and siteid are both
    ''' Integers, and Customer, PhoneNo and DefectRef are all strings, so order mistakes are not
    ''' caught at compile time.
    ''' </summary>
    Public Function RepairItemRecievingPendingSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RepairItemRecievingPendingSearchForManager
        Return MyBase.Channel.RepairItemRecievingPendingSearchForManager(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin uses the same ten-argument order as the synchronous call.
    ''' </summary>
    Public Function RepairItemRecievingPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RepairItemRecievingPendingSearchForManagerAsync
        Return MyBase.Channel.RepairItemRecievingPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The parameter list is identical to the receiving search above, so a call can be switched
    ''' between the two by name alone.
    ''' </summary>
    Public Function RepairItemInspectionPendingSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RepairItemInspectionPendingSearchForManager
        Return MyBase.Channel.RepairItemInspectionPendingSearchForManager(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards the same ten arguments.
    ''' </summary>
    Public Function RepairItemInspectionPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RepairItemInspectionPendingSearchForManagerAsync
        Return MyBase.Channel.RepairItemInspectionPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This search takes All as a Boolean but Internal as an Integer, plus SupplierID, and has no
    ''' Product parameter. Its argument list differs from the two searches above and cannot be
    ''' copied from them.
    ''' </summary>
    Public Function RepairInprogressSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal All As Boolean, ByVal Internal As Integer, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.RepairInprogressSearchForManager
        Return MyBase.Channel.RepairInprogressSearchForManager(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, All, Internal, SupplierID, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin uses the same twelve-argument order.
    ''' </summary>
    Public Function RepairInprogressSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal All As Boolean, ByVal Internal As Integer, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.RepairInprogressSearchForManagerAsync
        Return MyBase.Channel.RepairInprogressSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, All, Internal, SupplierID, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The shape matches the receiving search, except that IssueItemProductCode takes the place of
    ''' Product.
    ''' </summary>
    Public Function LoanPhoneReturnPendingSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal IssueItemProductCode As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LoanPhoneReturnPendingSearchForManager
        Return MyBase.Channel.LoanPhoneReturnPendingSearchForManager(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, IssueItemProductCode, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards the same ten arguments.
    ''' </summary>
    Public Function LoanPhoneReturnPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal IssueItemProductCode As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LoanPhoneReturnPendingSearchForManagerAsync
        Return MyBase.Channel.LoanPhoneReturnPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, IssueItemProductCode, TrackableNo, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four Integer IDs come first, then bCheckCreditTerms and the dealer code. The DataSet result
    ''' comes back as received.
    ''' </summary>
    Public Function SetLeadAsCustomer(ByVal iLeadID As Integer, ByVal iSiteID As Integer, ByVal iWorkstationID As Integer, ByVal iEmployeeID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SetLeadAsCustomer
        Return MyBase.Channel.SetLeadAsCustomer(iLeadID, iSiteID, iWorkstationID, iEmployeeID, bCheckCreditTerms, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards the same six arguments.
    ''' </summary>
    Public Function SetLeadAsCustomerAsync(ByVal iLeadID As Integer, ByVal iSiteID As Integer, ByVal iWorkstationID As Integer, ByVal iEmployeeID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SetLeadAsCustomerAsync
        Return MyBase.Channel.SetLeadAsCustomerAsync(iLeadID, iSiteID, iWorkstationID, iEmployeeID, bCheckCreditTerms, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike most members here, strDealerCode sits in the middle, before the two dates, not last.
    ''' Code copied from a neighbouring call must be reordered.
    ''' </summary>
    Public Function ListCallsWithOutAudios(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCallsWithOutAudios
        Return MyBase.Channel.ListCallsWithOutAudios(iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate)
    End Function
    
    ''' <summary>
    ''' This async twin keeps the dealer code in the middle position.
    ''' </summary>
    Public Function ListCallsWithOutAudiosAsync(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCallsWithOutAudiosAsync
        Return MyBase.Channel.ListCallsWithOutAudiosAsync(iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate)
    End Function
    
    ''' <summary>
    ''' This request-form member is for the Byte-array variant of the call list, with its own
    ''' request and response message types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListCallsWithOutAudiosByte(ByVal request As EmailReaderService.ws.ListCallsWithOutAudiosByteRequest) As EmailReaderService.ws.ListCallsWithOutAudiosByteResponse Implements EmailReaderService.ws.wsMainSoap.ListCallsWithOutAudiosByte
        Return MyBase.Channel.ListCallsWithOutAudiosByte(request)
    End Function
    
    ''' <summary>
    ''' The parameters match ListCallsWithOutAudios exactly. This flat overload returns the result
    ''' as a Byte array, built from a request message instead of a direct channel call.
    ''' </summary>
    Public Function ListCallsWithOutAudiosByte(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date) As Byte()
        ' Each call gets a fresh request.
        Dim inValue As EmailReaderService.ws.ListCallsWithOutAudiosByteRequest = New EmailReaderService.ws.ListCallsWithOutAudiosByteRequest()
        inValue.iSiteID = iSiteID
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.dtFromDate = dtFromDate
        inValue.dtToDate = dtToDate
        ' The interface cast runs the request-form member above.
        Dim retVal As EmailReaderService.ws.ListCallsWithOutAudiosByteResponse = CType(Me,EmailReaderService.ws.wsMainSoap).ListCallsWithOutAudiosByte(inValue)
        ' Only the Byte array inside the response is returned.
        Return retVal.ListCallsWithOutAudiosByteResult
    End Function
    
    ''' <summary>
    ''' This request-form async member returns the channel's task of the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListCallsWithOutAudiosByteAsync(ByVal request As EmailReaderService.ws.ListCallsWithOutAudiosByteRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListCallsWithOutAudiosByteResponse) Implements EmailReaderService.ws.wsMainSoap.ListCallsWithOutAudiosByteAsync
        Return MyBase.Channel.ListCallsWithOutAudiosByteAsync(request)
    End Function
    
    ''' <summary>
    ''' This returns the task of ListCallsWithOutAudiosByteResponse; callers unwrap
    ''' ListCallsWithOutAudiosByteResult after awaiting.
    ''' </summary>
    Public Function ListCallsWithOutAudiosByteAsync(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date) As System.Threading.Tasks.Task(Of EmailReaderService.ws.ListCallsWithOutAudiosByteResponse)
        Dim inValue As EmailReaderService.ws.ListCallsWithOutAudiosByteRequest = New EmailReaderService.ws.ListCallsWithOutAudiosByteRequest()
        inValue.iSiteID = iSiteID
        inValue.iLogedInEmployeeID = iLogedInEmployeeID
        inValue.strDealerCode = strDealerCode
        inValue.dtFromDate = dtFromDate
        inValue.dtToDate = dtToDate
        ' Dispatch runs through the interface to the request-form async member.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).ListCallsWithOutAudiosByteAsync(inValue)
    End Function
    
    ''' <summary>
    ''' dsChanges is serialized into the message, so the caller's DataSet is not updated by the
    ''' call. Whatever the service sends back arrives only in the returned DataSet.
    ''' </summary>
    Public Function CallResultSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallResultSave
        Return MyBase.Channel.CallResultSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin sends the same DataSet; read results from the completed task, not from
    ''' dsChanges.
    ''' </summary>
    Public Function CallResultSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallResultSaveAsync
        Return MyBase.Channel.CallResultSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This works the same way as CallResultSave: the DataSet goes out and a separate DataSet comes
    ''' back.
    ''' </summary>
    Public Function ActivityTypeSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ActivityTypeSave
        Return MyBase.Channel.ActivityTypeSave(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards unchanged.
    ''' </summary>
    Public Function ActivityTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ActivityTypeSaveAsync
        Return MyBase.Channel.ActivityTypeSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iActivityTypeID and the dealer code go straight to the channel.
    ''' </summary>
    Public Function ActivityTypeList(ByVal iActivityTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ActivityTypeList
        Return MyBase.Channel.ActivityTypeList(iActivityTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards unchanged.
    ''' </summary>
    Public Function ActivityTypeListAsync(ByVal iActivityTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ActivityTypeListAsync
        Return MyBase.Channel.ActivityTypeListAsync(iActivityTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The request type TaskList01 pairs with the response TaskList011, whose TaskList01Result
    ''' holds the DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskList(ByVal request As EmailReaderService.ws.TaskList01) As EmailReaderService.ws.TaskList011 Implements EmailReaderService.ws.wsMainSoap.TaskList
        Return MyBase.Channel.TaskList(request)
    End Function
    
    ''' <summary>
    ''' Tracing a call: TaskList(7, 2, "D1") builds a TaskList01 with AudienceID 7, Status 2 and
    ''' strDealerCode "D1". That message goes through the interface member, and TaskList01Result
    ''' comes back.
    ''' </summary>
    Public Function TaskList(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.TaskList01 = New EmailReaderService.ws.TaskList01()
        inValue.AudienceID = AudienceID
        inValue.Status = Status
        inValue.strDealerCode = strDealerCode
        ' Dispatch goes through the interface to the request-form TaskList above.
        Dim retVal As EmailReaderService.ws.TaskList011 = CType(Me,EmailReaderService.ws.wsMainSoap).TaskList(inValue)
        ' Only the DataSet inside the response wrapper is returned.
        Return retVal.TaskList01Result
    End Function
    
    ''' <summary>
    ''' This request-form async member returns the channel's task of TaskList011.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskListAsync(ByVal request As EmailReaderService.ws.TaskList01) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskList011) Implements EmailReaderService.ws.wsMainSoap.TaskListAsync
        Return MyBase.Channel.TaskListAsync(request)
    End Function
    
    ''' <summary>
    ''' This returns the task of TaskList011; callers read TaskList01Result after awaiting.
    ''' </summary>
    Public Function TaskListAsync(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskList011)
        Dim inValue As EmailReaderService.ws.TaskList01 = New EmailReaderService.ws.TaskList01()
        inValue.AudienceID = AudienceID
        inValue.Status = Status
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TaskListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The trailing 1 separates this operation from TaskList. It uses its own message pair,
    ''' TaskList02 and TaskList021, and adds a date range.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskList1(ByVal request As EmailReaderService.ws.TaskList02) As EmailReaderService.ws.TaskList021 Implements EmailReaderService.ws.wsMainSoap.TaskList1
        Return MyBase.Channel.TaskList1(request)
    End Function
    
    ''' <summary>
    ''' This is the same as TaskList with DateFrom and DateTo placed between Status and the dealer
    ''' code; the two adjacent Dates are easy to swap.
    ''' </summary>
    Public Function TaskList1(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.TaskList02 = New EmailReaderService.ws.TaskList02()
        inValue.AudienceID = AudienceID
        inValue.Status = Status
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.strDealerCode = strDealerCode
        ' The interface cast runs the request-form TaskList1 above.
        Dim retVal As EmailReaderService.ws.TaskList021 = CType(Me,EmailReaderService.ws.wsMainSoap).TaskList1(inValue)
        ' Note the result member is TaskList02Result, named after the request type, not
        ' TaskList1Result.
        Return retVal.TaskList02Result
    End Function
    
    ''' <summary>
    ''' This request-form async member returns the channel's task of TaskList021.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskList1Async(ByVal request As EmailReaderService.ws.TaskList02) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskList021) Implements EmailReaderService.ws.wsMainSoap.TaskList1Async
        Return MyBase.Channel.TaskList1Async(request)
    End Function
    
    ''' <summary>
    ''' This returns the task of TaskList021; callers unwrap TaskList02Result after awaiting.
    ''' </summary>
    Public Function TaskList1Async(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskList021)
        Dim inValue As EmailReaderService.ws.TaskList02 = New EmailReaderService.ws.TaskList02()
        inValue.AudienceID = AudienceID
        inValue.Status = Status
        inValue.DateFrom = DateFrom
        inValue.DateTo = DateTo
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TaskList1Async(inValue)
    End Function
    
    ''' <summary>
    ''' The TaskUpdate family has three operations: TaskUpdate sends Status and TaskID, TaskUpdate1
    ''' adds CallID and AssignedEmployeeID, and TaskUpdate2 adds RemindLater. Each has its own
    ''' numbered message pair.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskUpdate(ByVal request As EmailReaderService.ws.TaskUpdate01) As EmailReaderService.ws.TaskUpdate011 Implements EmailReaderService.ws.wsMainSoap.TaskUpdate
        Return MyBase.Channel.TaskUpdate(request)
    End Function
    
    ''' <summary>
    ''' Status comes before TaskID and both are Integers, so TaskUpdate(12, 3, code) sends Status 12
    ''' for task 3, not the other way round.
    ''' </summary>
    Public Function TaskUpdate(ByVal Status As Integer, ByVal TaskID As Integer, ByVal strDealerCode As String) As Integer
        Dim inValue As EmailReaderService.ws.TaskUpdate01 = New EmailReaderService.ws.TaskUpdate01()
        inValue.Status = Status
        inValue.TaskID = TaskID
        inValue.strDealerCode = strDealerCode
        ' The interface cast runs the request-form TaskUpdate above.
        Dim retVal As EmailReaderService.ws.TaskUpdate011 = CType(Me,EmailReaderService.ws.wsMainSoap).TaskUpdate(inValue)
        ' The Integer in TaskUpdate01Result is returned unchanged; this code assigns it no
        ' meaning.
        Return retVal.TaskUpdate01Result
    End Function
    
    ''' <summary>
    ''' This request-form async member returns the channel's task of TaskUpdate011.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskUpdateAsync(ByVal request As EmailReaderService.ws.TaskUpdate01) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskUpdate011) Implements EmailReaderService.ws.wsMainSoap.TaskUpdateAsync
        Return MyBase.Channel.TaskUpdateAsync(request)
    End Function
    
    ''' <summary>
    ''' This returns the task of TaskUpdate011; callers read TaskUpdate01Result after awaiting.
    ''' </summary>
    Public Function TaskUpdateAsync(ByVal Status As Integer, ByVal TaskID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskUpdate011)
        Dim inValue As EmailReaderService.ws.TaskUpdate01 = New EmailReaderService.ws.TaskUpdate01()
        inValue.Status = Status
        inValue.TaskID = TaskID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TaskUpdateAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This request-form member carries the TaskUpdate02 message with call and employee IDs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskUpdate1(ByVal request As EmailReaderService.ws.TaskUpdate02) As EmailReaderService.ws.TaskUpdate021 Implements EmailReaderService.ws.wsMainSoap.TaskUpdate1
        Return MyBase.Channel.TaskUpdate1(request)
    End Function
    
    ''' <summary>
    ''' Four Integers run in a row: Status, TaskID, CallID, AssignedEmployeeID. Positional swaps
    ''' compile silently, so named arguments are safer.
    ''' </summary>
    Public Function TaskUpdate1(ByVal Status As Integer, ByVal TaskID As Integer, ByVal CallID As Integer, ByVal AssignedEmployeeID As Integer, ByVal strDealerCode As String) As Integer
        Dim inValue As EmailReaderService.ws.TaskUpdate02 = New EmailReaderService.ws.TaskUpdate02()
        inValue.Status = Status
        inValue.TaskID = TaskID
        inValue.CallID = CallID
        inValue.AssignedEmployeeID = AssignedEmployeeID
        inValue.strDealerCode = strDealerCode
        ' Dispatch runs through the interface to the request-form TaskUpdate1.
        Dim retVal As EmailReaderService.ws.TaskUpdate021 = CType(Me,EmailReaderService.ws.wsMainSoap).TaskUpdate1(inValue)
        ' The result member is TaskUpdate02Result, following the request type's name.
        Return retVal.TaskUpdate02Result
    End Function
    
    ''' <summary>
    ''' This request-form async member returns the channel's task of TaskUpdate021.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskUpdate1Async(ByVal request As EmailReaderService.ws.TaskUpdate02) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskUpdate021) Implements EmailReaderService.ws.wsMainSoap.TaskUpdate1Async
        Return MyBase.Channel.TaskUpdate1Async(request)
    End Function
    
    ''' <summary>
    ''' This returns the task of TaskUpdate021, not an Integer.
    ''' </summary>
    Public Function TaskUpdate1Async(ByVal Status As Integer, ByVal TaskID As Integer, ByVal CallID As Integer, ByVal AssignedEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskUpdate021)
        Dim inValue As EmailReaderService.ws.TaskUpdate02 = New EmailReaderService.ws.TaskUpdate02()
        inValue.Status = Status
        inValue.TaskID = TaskID
        inValue.CallID = CallID
        inValue.AssignedEmployeeID = AssignedEmployeeID
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TaskUpdate1Async(inValue)
    End Function
    
    ''' <summary>
    ''' This request-form member carries the TaskUpdate03 message with a reminder date.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskUpdate2(ByVal request As EmailReaderService.ws.TaskUpdate03) As EmailReaderService.ws.TaskUpdate031 Implements EmailReaderService.ws.wsMainSoap.TaskUpdate2
        Return MyBase.Channel.TaskUpdate2(request)
    End Function
    
    ''' <summary>
    ''' RemindLater is a value-type Date, so passing Nothing sends Date.MinValue.
    ''' </summary>
    Public Function TaskUpdate2(ByVal Status As Integer, ByVal TaskID As Integer, ByVal RemindLater As Date, ByVal strDealerCode As String) As Integer
        Dim inValue As EmailReaderService.ws.TaskUpdate03 = New EmailReaderService.ws.TaskUpdate03()
        inValue.Status = Status
        inValue.TaskID = TaskID
        ' The date is copied into the message as given, with no time-zone conversion.
        inValue.RemindLater = RemindLater
        inValue.strDealerCode = strDealerCode
        ' The interface cast runs the request-form TaskUpdate2 above.
        Dim retVal As EmailReaderService.ws.TaskUpdate031 = CType(Me,EmailReaderService.ws.wsMainSoap).TaskUpdate2(inValue)
        ' The Integer inside TaskUpdate03Result is returned unchanged.
        Return retVal.TaskUpdate03Result
    End Function
    
    ''' <summary>
    ''' This request-form async member returns the channel's task of TaskUpdate031.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function TaskUpdate2Async(ByVal request As EmailReaderService.ws.TaskUpdate03) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskUpdate031) Implements EmailReaderService.ws.wsMainSoap.TaskUpdate2Async
        Return MyBase.Channel.TaskUpdate2Async(request)
    End Function
    
    ''' <summary>
    ''' This returns the task of TaskUpdate031; callers read TaskUpdate03Result after awaiting.
    ''' </summary>
    Public Function TaskUpdate2Async(ByVal Status As Integer, ByVal TaskID As Integer, ByVal RemindLater As Date, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.TaskUpdate031)
        Dim inValue As EmailReaderService.ws.TaskUpdate03 = New EmailReaderService.ws.TaskUpdate03()
        inValue.Status = Status
        inValue.TaskID = TaskID
        inValue.RemindLater = RemindLater
        inValue.strDealerCode = strDealerCode
        Return CType(Me,EmailReaderService.ws.wsMainSoap).TaskUpdate2Async(inValue)
    End Function
    
    ''' <summary>
    ''' JobID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function StockTakeRequestJobList(ByVal JobID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTakeRequestJobList
        Return MyBase.Channel.StockTakeRequestJobList(JobID, strDealerCode)
    End Function
    
    Public Function StockTakeRequestJobListAsync(ByVal JobID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTakeRequestJobListAsync
        Return MyBase.Channel.StockTakeRequestJobListAsync(JobID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' userId comes before siteId; both are Integers, so their order matters.
    ''' </summary>
    Public Function StockTakeNotifications(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTakeNotifications
        Return MyBase.Channel.StockTakeNotifications(userId, siteId, strDealerCode)
    End Function
    
    Public Function StockTakeNotificationsAsync(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTakeNotificationsAsync
        Return MyBase.Channel.StockTakeNotificationsAsync(userId, siteId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' StockTakeRequestID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function StockTakeRequestList(ByVal StockTakeRequestID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTakeRequestList
        Return MyBase.Channel.StockTakeRequestList(StockTakeRequestID, strDealerCode)
    End Function
    
    Public Function StockTakeRequestListAsync(ByVal StockTakeRequestID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTakeRequestListAsync
        Return MyBase.Channel.StockTakeRequestListAsync(StockTakeRequestID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The two DataSet parameters share a type, so passing dsJob where dsChanges belongs compiles.
    ''' Both are serialized into the message, and results arrive only in the returned DataSet.
    ''' </summary>
    Public Function StockTakeRequestSave(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.StockTakeRequestSave
        Return MyBase.Channel.StockTakeRequestSave(dsChanges, dsJob, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin keeps the same argument order.
    ''' </summary>
    Public Function StockTakeRequestSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.StockTakeRequestSaveAsync
        Return MyBase.Channel.StockTakeRequestSaveAsync(dsChanges, dsJob, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Ten positional arguments include four Booleans and a date pair, so named arguments guard
    ''' against silent swaps. iDays and the dates are sent together; this code does not choose
    ''' between them.
    ''' </summary>
    Public Function ContractRenewalProgressReport(ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal bBasedOnContractEndDate As Boolean, ByVal iDays As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bIncludeDealerConnection As Boolean, ByVal bOnlyRenewalPending As Boolean, ByVal bDetail As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ContractRenewalProgressReport
        Return MyBase.Channel.ContractRenewalProgressReport(iNetworkID, iChannelID, bBasedOnContractEndDate, iDays, DateFrom, DateTo, bIncludeDealerConnection, bOnlyRenewalPending, bDetail, strDealerCode)
    End Function
    
    ''' <summary>
    ''' This async twin forwards the same ten arguments.
    ''' </summary>
    Public Function ContractRenewalProgressReportAsync(ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal bBasedOnContractEndDate As Boolean, ByVal iDays As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bIncludeDealerConnection As Boolean, ByVal bOnlyRenewalPending As Boolean, ByVal bDetail As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ContractRenewalProgressReportAsync
        Return MyBase.Channel.ContractRenewalProgressReportAsync(iNetworkID, iChannelID, bBasedOnContractEndDate, iDays, DateFrom, DateTo, bIncludeDealerConnection, bOnlyRenewalPending, bDetail, strDealerCode)
    End Function
    
    ''' <summary>
    ''' intCreditCategoryID and the dealer code are forwarded unchanged.
    ''' </summary>
    Public Function CreditCategoryList(ByVal intCreditCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CreditCategoryList
        Return MyBase.Channel.CreditCategoryList(intCreditCategoryID, strDealerCode)
    End Function
    
    Public Function CreditCategoryListAsync(ByVal intCreditCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CreditCategoryListAsync
        Return MyBase.Channel.CreditCategoryListAsync(intCreditCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The product name string is sent as given; no wildcard or trimming is applied here.
    ''' </summary>
    Public Function ProductSiteLevelStockSearch(ByVal strProductName As String, ByVal intProductDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSiteLevelStockSearch
        Return MyBase.Channel.ProductSiteLevelStockSearch(strProductName, intProductDepartmentID, intProductCategoryID, intSiteID, strDealerCode)
    End Function
    
    Public Function ProductSiteLevelStockSearchAsync(ByVal strProductName As String, ByVal intProductDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intSiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSiteLevelStockSearchAsync
        Return MyBase.Channel.ProductSiteLevelStockSearchAsync(strProductName, intProductDepartmentID, intProductCategoryID, intSiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' dsSource is serialized out, and the updated data comes back in a separate returned DataSet.
    ''' </summary>
    Public Function ProductSiteLevelStockUpdate(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSiteLevelStockUpdate
        Return MyBase.Channel.ProductSiteLevelStockUpdate(dsSource, strDealerCode)
    End Function
    
    Public Function ProductSiteLevelStockUpdateAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSiteLevelStockUpdateAsync
        Return MyBase.Channel.ProductSiteLevelStockUpdateAsync(dsSource, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the dealer code is sent; the DataSet result is returned as received.
    ''' </summary>
    Public Function FulfillmentSupplierOrderStatusList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.FulfillmentSupplierOrderStatusList
        Return MyBase.Channel.FulfillmentSupplierOrderStatusList(strDealerCode)
    End Function
    
    Public Function FulfillmentSupplierOrderStatusListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.FulfillmentSupplierOrderStatusListAsync
        Return MyBase.Channel.FulfillmentSupplierOrderStatusListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The result is typed Object, so callers must test and cast it themselves. The ID and
    ''' reference lists travel as single strings, unparsed on this side.
    ''' </summary>
    Public Function FulfillmentDespatchpendingUpdate(ByVal strSaleOrderIds As String, ByVal strPoReferences As String, ByVal status As String, ByVal sectionId As Integer, ByVal strDealerCode As String) As Object Implements EmailReaderService.ws.wsMainSoap.FulfillmentDespatchpendingUpdate
        Return MyBase.Channel.FulfillmentDespatchpendingUpdate(strSaleOrderIds, strPoReferences, status, sectionId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The task of Object comes straight from the channel; cast its result after awaiting.
    ''' </summary>
    Public Function FulfillmentDespatchpendingUpdateAsync(ByVal strSaleOrderIds As String, ByVal strPoReferences As String, ByVal status As String, ByVal sectionId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Object) Implements EmailReaderService.ws.wsMainSoap.FulfillmentDespatchpendingUpdateAsync
        Return MyBase.Channel.FulfillmentDespatchpendingUpdateAsync(strSaleOrderIds, strPoReferences, status, sectionId, strDealerCode)
    End Function
End Class
