' Lets the email reader call a remote external-utility service through one typed client class, and
' defines the message shapes for product-search, dealer-return and despatch-save operations. The
' client forwards every call, unchanged, to the channel its ClientBase parent builds from the
' endpoint picked in its constructor. A caller therefore creates one instance, makes its calls,
' and then closes or aborts it. Each operation has a blocking form and a Task-returning form that
' take the same arguments and give the same result type. The request and response classes after
' the namespace block have no logic. Their attributes alone decide how their public fields are
' laid out in a wrapped message body, so field names, namespaces and Order values must match what
' the remote side expects.
Option Strict On
Option Explicit On

Imports EmailReaderService.ws
Imports System
Imports System.ServiceModel

Namespace Global.EmailReaderService.wcfExternalUtility
    
    ''' <summary>
    ''' Keeps no state of its own beyond what ClientBase holds: the channel factory, the channel and
    ''' its communication state. Every method body is a single call on MyBase.Channel with no try or
    ''' catch, so faults, timeouts and communication errors from the service reach the caller
    ''' unchanged. Once the underlying channel is faulted it cannot be used again; the caller has to
    ''' Abort this instance and build a new one. DebuggerStepThrough makes the debugger step over
    ''' these pass-through bodies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ExternalUtilityServiceClient
        Inherits System.ServiceModel.ClientBase(Of EmailReaderService.wcfExternalUtility.IExternalUtilityService)
        Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService
        
        ''' <summary>
        ''' Reads the single endpoint configured for IExternalUtilityService from the application
        ''' configuration. ClientBase throws if it finds no such endpoint or more than one, so
        ''' adding a second endpoint for this contract makes this constructor fail.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Looks up the configuration endpoint whose name equals endpointConfigurationName and
        ''' takes its binding, behaviors and address from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the same lookup by name, but the address string replaces the configured address
        ''' while the binding still comes from configuration. The string is turned into an
        ''' EndpointAddress, so it must parse as an absolute URI or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload but takes a ready-made EndpointAddress, which can also
        ''' carry identity and headers that a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the channel from the given binding and address alone, without reading any
        ''' endpoint entry from configuration; everything the channel needs must be set on these two
        ''' objects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes the credentials object and the integer EmailType exactly as given. Nothing is
        ''' checked here, so any range rule on EmailType is enforced, if at all, by the service, and
        ''' the result wrapper comes back exactly as it was deserialized.
        ''' </summary>
        Public Function EmailPendingList(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication, ByVal EmailType As Integer) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfPendingEmailt2eLgMXP Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailPendingList
            Return MyBase.Channel.EmailPendingList(pAuthentication, EmailType)
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task without awaiting it, so a fault or timeout shows up only when
        ''' the caller awaits the Task or reads its Result.
        ''' </summary>
        Public Function EmailPendingListAsync(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication, ByVal EmailType As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfPendingEmailt2eLgMXP) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailPendingListAsync
            Return MyBase.Channel.EmailPendingListAsync(pAuthentication, EmailType)
        End Function
        
        ''' <summary>
        ''' Unlike the list calls, the record to save comes before the credentials. The two
        ''' parameter types differ, so passing them in swapped order fails to compile instead of
        ''' sending the wrong data.
        ''' </summary>
        Public Function EmailPendingInsert(ByVal pSaveParams As EmailReaderService.wcfExternalUtility.PendingEmail, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfPendingEmailt2eLgMXP Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailPendingInsert
            Return MyBase.Channel.EmailPendingInsert(pSaveParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Each call sends its own request, and nothing here stops the same PendingEmail from being
        ''' sent twice if the Task is started twice.
        ''' </summary>
        Public Function EmailPendingInsertAsync(ByVal pSaveParams As EmailReaderService.wcfExternalUtility.PendingEmail, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfPendingEmailt2eLgMXP) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailPendingInsertAsync
            Return MyBase.Channel.EmailPendingInsertAsync(pSaveParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Returns a wrapper around a string rather than a typed record; how that string is built
        ''' from the fields of pSearchParams is decided entirely by the service.
        ''' </summary>
        Public Function GetEmailDynamicData(ByVal pSearchParams As EmailReaderService.wcfExternalUtility.ExternalUtilitySearchParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfstring Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetEmailDynamicData
            Return MyBase.Channel.GetEmailDynamicData(pSearchParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of GetEmailDynamicData; failures come out of the awaited Task, not out of this
        ''' call.
        ''' </summary>
        Public Function GetEmailDynamicDataAsync(ByVal pSearchParams As EmailReaderService.wcfExternalUtility.ExternalUtilitySearchParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfstring) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetEmailDynamicDataAsync
            Return MyBase.Channel.GetEmailDynamicDataAsync(pSearchParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Takes only credentials, so this side applies no filter. EmailTemplateListByEmailType
        ''' returns the same wrapper type but narrows the list by an integer type.
        ''' </summary>
        Public Function EmailTemplateList(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfEmailTemplatet2eLgMXP Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailTemplateList
            Return MyBase.Channel.EmailTemplateList(pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of EmailTemplateList with the same credentials-only argument.
        ''' </summary>
        Public Function EmailTemplateListAsync(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfEmailTemplatet2eLgMXP) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailTemplateListAsync
            Return MyBase.Channel.EmailTemplateListAsync(pAuthentication)
        End Function
        
        ''' <summary>
        ''' Shares its result type with EmailTemplateList, so code that reads one list can read the
        ''' other. EmailType is passed on without any check.
        ''' </summary>
        Public Function EmailTemplateListByEmailType(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication, ByVal EmailType As Integer) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfEmailTemplatet2eLgMXP Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailTemplateListByEmailType
            Return MyBase.Channel.EmailTemplateListByEmailType(pAuthentication, EmailType)
        End Function
        
        ''' <summary>
        ''' Task form of EmailTemplateListByEmailType; argument order is credentials first, then
        ''' EmailType.
        ''' </summary>
        Public Function EmailTemplateListByEmailTypeAsync(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication, ByVal EmailType As Integer) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfEmailTemplatet2eLgMXP) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.EmailTemplateListByEmailTypeAsync
            Return MyBase.Channel.EmailTemplateListByEmailTypeAsync(pAuthentication, EmailType)
        End Function
        
        ''' <summary>
        ''' A Sub, so the contract gives the caller no value back. The call still runs on the
        ''' caller's thread, and any exception raised by the channel is thrown from here.
        ''' </summary>
        Public Sub UpdatePendingEmailStatus(ByVal pSearchParams As EmailReaderService.wcfExternalUtility.ExternalUtilitySearchParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.UpdatePendingEmailStatus
            MyBase.Channel.UpdatePendingEmailStatus(pSearchParams, pAuthentication)
        End Sub
        
        ''' <summary>
        ''' Returns a Task with no result; awaiting it is the only way to learn whether the update
        ''' completed or failed.
        ''' </summary>
        Public Function UpdatePendingEmailStatusAsync(ByVal pSearchParams As EmailReaderService.wcfExternalUtility.ExternalUtilitySearchParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.UpdatePendingEmailStatusAsync
            Return MyBase.Channel.UpdatePendingEmailStatusAsync(pSearchParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Despite its name, pSearchParams is typed AmazonEmailSendSaveParam here, not
        ''' ExternalUtilitySearchParams. Like UpdatePendingEmailStatus, this call returns nothing to
        ''' the caller.
        ''' </summary>
        Public Sub UpdateEmailStatusForAmazon(ByVal pSearchParams As EmailReaderService.wcfExternalUtility.AmazonEmailSendSaveParam, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.UpdateEmailStatusForAmazon
            MyBase.Channel.UpdateEmailStatusForAmazon(pSearchParams, pAuthentication)
        End Sub
        
        ''' <summary>
        ''' Task form of UpdateEmailStatusForAmazon; the argument types must match the blocking form
        ''' exactly, or the Implements clause no longer compiles.
        ''' </summary>
        Public Function UpdateEmailStatusForAmazonAsync(ByVal pSearchParams As EmailReaderService.wcfExternalUtility.AmazonEmailSendSaveParam, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.UpdateEmailStatusForAmazonAsync
            Return MyBase.Channel.UpdateEmailStatusForAmazonAsync(pSearchParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Uses the same ExternalUtilitySearchParams type as GetEmailDynamicData and
        ''' UpdatePendingEmailStatus, but its result is a wrapper of process records rather than a
        ''' string.
        ''' </summary>
        Public Function ExternalProcessesList(ByVal searchParam As EmailReaderService.wcfExternalUtility.ExternalUtilitySearchParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfExternalProcessS1uKbDS_S Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.ExternalProcessesList
            Return MyBase.Channel.ExternalProcessesList(searchParam, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of ExternalProcessesList; the searchParam object is handed to the channel for
        ''' the request and is not changed here.
        ''' </summary>
        Public Function ExternalProcessesListAsync(ByVal searchParam As EmailReaderService.wcfExternalUtility.ExternalUtilitySearchParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfExternalProcessS1uKbDS_S) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.ExternalProcessesListAsync
            Return MyBase.Channel.ExternalProcessesListAsync(searchParam, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Sends an employee number and receives a wrapper around an integer. What that integer
        ''' means is defined by the service, and no check on empID happens on this side.
        ''' </summary>
        Public Function NewEmailProcesser(ByVal empID As Integer, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfint Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.NewEmailProcesser
            Return MyBase.Channel.NewEmailProcesser(empID, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of NewEmailProcesser with the same employee-number-first argument order.
        ''' </summary>
        Public Function NewEmailProcesserAsync(ByVal empID As Integer, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfint) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.NewEmailProcesserAsync
            Return MyBase.Channel.NewEmailProcesserAsync(empID, pAuthentication)
        End Function
        
        ''' <summary>
        ''' A credentials-only form of NewEmailProcesser with the same integer-wrapper result; no
        ''' employee number is sent.
        ''' </summary>
        Public Function NewEmailProcesserAmazonEmail(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfint Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.NewEmailProcesserAmazonEmail
            Return MyBase.Channel.NewEmailProcesserAmazonEmail(pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of NewEmailProcesserAmazonEmail.
        ''' </summary>
        Public Function NewEmailProcesserAmazonEmailAsync(ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfint) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.NewEmailProcesserAmazonEmailAsync
            Return MyBase.Channel.NewEmailProcesserAmazonEmailAsync(pAuthentication)
        End Function
        
        ''' <summary>
        ''' CampaignEmailID is sent as a raw integer; zero or negative values reach the service
        ''' unchanged.
        ''' </summary>
        Public Function CampaignEmailTemplateList(ByVal CampaignEmailID As Integer, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.CampaignEmailTemplateList
            Return MyBase.Channel.CampaignEmailTemplateList(CampaignEmailID, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of CampaignEmailTemplateList; the campaign number comes first and the
        ''' credentials second, as in the blocking form.
        ''' </summary>
        Public Function CampaignEmailTemplateListAsync(ByVal CampaignEmailID As Integer, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.CampaignEmailTemplateListAsync
            Return MyBase.Channel.CampaignEmailTemplateListAsync(CampaignEmailID, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Takes a CampaignEmailSendSearchParam and returns a wrapper of prospect results; which
        ''' fields of sParam are used is up to the service.
        ''' </summary>
        Public Function LoadProspectByCampaign(ByVal sParam As EmailReaderService.wcfExternalUtility.CampaignEmailSendSearchParam, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.LoadProspectByCampaign
            Return MyBase.Channel.LoadProspectByCampaign(sParam, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of LoadProspectByCampaign.
        ''' </summary>
        Public Function LoadProspectByCampaignAsync(ByVal sParam As EmailReaderService.wcfExternalUtility.CampaignEmailSendSearchParam, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.LoadProspectByCampaignAsync
            Return MyBase.Channel.LoadProspectByCampaignAsync(sParam, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Shares its parameter and result types with GetRentalDIDDetails. Only the remote
        ''' operation differs, so calling the wrong one of the two still compiles and runs.
        ''' </summary>
        Public Function GetRentalSimSwapDetails(ByVal rentalEmailDetailsParams As EmailReaderService.wcfExternalUtility.RentalEmailDetailsParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetRentalSimSwapDetails
            Return MyBase.Channel.GetRentalSimSwapDetails(rentalEmailDetailsParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of GetRentalSimSwapDetails.
        ''' </summary>
        Public Function GetRentalSimSwapDetailsAsync(ByVal rentalEmailDetailsParams As EmailReaderService.wcfExternalUtility.RentalEmailDetailsParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetRentalSimSwapDetailsAsync
            Return MyBase.Channel.GetRentalSimSwapDetailsAsync(rentalEmailDetailsParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Same argument and result types as GetRentalSimSwapDetails, but sent to the DID-details
        ''' operation of the contract.
        ''' </summary>
        Public Function GetRentalDIDDetails(ByVal rentalEmailDetailsParams As EmailReaderService.wcfExternalUtility.RentalEmailDetailsParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetRentalDIDDetails
            Return MyBase.Channel.GetRentalDIDDetails(rentalEmailDetailsParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of GetRentalDIDDetails.
        ''' </summary>
        Public Function GetRentalDIDDetailsAsync(ByVal rentalEmailDetailsParams As EmailReaderService.wcfExternalUtility.RentalEmailDetailsParams, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetRentalDIDDetailsAsync
            Return MyBase.Channel.GetRentalDIDDetailsAsync(rentalEmailDetailsParams, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Takes a RentalDocumentEmailSendDetailSearchParam and returns a wrapper of send-detail
        ''' results as the service sends them.
        ''' </summary>
        Public Function GetRentalDocumentEmailSendDetails(ByVal searchParam As EmailReaderService.wcfExternalUtility.RentalDocumentEmailSendDetailSearchParam, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetRentalDocumentEmailSendDetails
            Return MyBase.Channel.GetRentalDocumentEmailSendDetails(searchParam, pAuthentication)
        End Function
        
        ''' <summary>
        ''' Task form of GetRentalDocumentEmailSendDetails, the last operation this client forwards.
        ''' </summary>
        Public Function GetRentalDocumentEmailSendDetailsAsync(ByVal searchParam As EmailReaderService.wcfExternalUtility.RentalDocumentEmailSendDetailSearchParam, ByVal pAuthentication As EmailReaderService.wcfExternalUtility.Authentication) As System.Threading.Tasks.Task(Of EmailReaderService.wcfExternalUtility.BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP) Implements EmailReaderService.wcfExternalUtility.IExternalUtilityService.GetRentalDocumentEmailSendDetailsAsync
            Return MyBase.Channel.GetRentalDocumentEmailSendDetailsAsync(searchParam, pAuthentication)
        End Function
    End Class
End Namespace


''' <summary>
''' Request message for ProductSearchChannelWithPriceBookByte. IsWrapped true puts every body field
''' inside one element named by WrapperName in WrapperNamespace, and the 38 fields are written in
''' their Order values, 0 through 37. Renaming a field, changing its namespace or changing an Order
''' breaks the match with the remote operation. EditorBrowsable Advanced hides the type from default
''' IntelliSense lists.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelWithPriceBookByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelWithPriceBookByteRequest
    
    ''' <summary>
    ''' All filter fields are public and are not validated. A string left unset stays Nothing and an
    ''' integer left unset stays 0, and those defaults are sent as they are.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public sName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sProductCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sManufacturer As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public iSupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public sAccCode As String
    
    ''' <summary>
    ''' bActive is an Integer, not a Boolean, so whatever integer the caller stores is sent, not
    ''' just two states.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public bActive As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iProductClassID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iProductCategoryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sBarcode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sDescription As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public iDepartmentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public sAttribute As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public iCountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public iProductHandsetID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public iProductTariffID As Integer
    
    ''' <summary>
    ''' SearchType is a plain Integer with no enum on this side; the values that mean something are
    ''' set by the remote operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public SearchType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public StockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public ConnectionDuration As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public ManufacturerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
    Public PriceTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
    Public ConnectionDefinitionID As Integer
    
    ''' <summary>
    ''' IsSharerTariff is a non-nullable Boolean, so a value is always sent; if the caller never
    ''' sets it, False goes out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
    Public IsSharerTariff As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
    Public TariffType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
    Public CustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
    Public TrackableNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
    Public FulfillmentSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
    Public IsPurchasedByCustomer As Boolean
    
    ''' <summary>
    ''' Date is a value type, so if DateFrom is never set it is sent as Date.MinValue rather than
    ''' being left out. DateTo below behaves the same way.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
    Public PurchasedCustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
    Public DealerID As Integer
    
    ''' <summary>
    ''' DealerCode is the last member, at Order 37; a new field would need a higher Order so that
    ''' the existing layout stays the same.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=37)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its default, so the caller can fill in only the filters it needs after
    ''' construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes one argument per field, in the same order as the Order values, and stores each one
    ''' unchanged.
    ''' </summary>
    Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String)
        MyBase.New
        ' Me. refers to the field, while the bare name refers to the parameter of the same name;
        ' without Me., each line would assign the parameter to itself and leave the field at its
        ' default.
        Me.sName = sName
        Me.sProductCode = sProductCode
        Me.sManufacturer = sManufacturer
        Me.iSupplierID = iSupplierID
        Me.sAccCode = sAccCode
        Me.bActive = bActive
        Me.iProductClassID = iProductClassID
        Me.iProductCategoryID = iProductCategoryID
        Me.sBarcode = sBarcode
        Me.sDescription = sDescription
        Me.iDepartmentID = iDepartmentID
        Me.sAttribute = sAttribute
        Me.iCountryID = iCountryID
        Me.iSiteID = iSiteID
        Me.iProductHandsetID = iProductHandsetID
        Me.iProductTariffID = iProductTariffID
        Me.SearchType = SearchType
        Me.ChannelID = ChannelID
        Me.StockSiteID = StockSiteID
        Me.ConnectionDuration = ConnectionDuration
        Me.ManufacturerID = ManufacturerID
        Me.NetworkID = NetworkID
        Me.ServiceProviderID = ServiceProviderID
        Me.ProductID = ProductID
        Me.PriceTypeID = PriceTypeID
        Me.ConnectionDefinitionID = ConnectionDefinitionID
        Me.IsSharerTariff = IsSharerTariff
        Me.TariffType = TariffType
        Me.CustomerID = CustomerID
        Me.TrackableNumber = TrackableNumber
        Me.BusinessTypeID = BusinessTypeID
        Me.FulfillmentSiteID = FulfillmentSiteID
        Me.IsPurchasedByCustomer = IsPurchasedByCustomer
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.PurchasedCustomerID = PurchasedCustomerID
        Me.DealerID = DealerID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Response for ProductSearchChannelWithPriceBookByte, wrapped the same way as its request; it
''' carries a single byte-array body member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelWithPriceBookByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ProductSearchChannelWithPriceBookByteResponse
    
    ''' <summary>
    ''' DataType base64Binary makes XmlSerializer write the array as base64 text. What the bytes
    ''' encode is decided by the service, and this class does not read them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ProductSearchChannelWithPriceBookByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference itself, so later changes to the caller's array also show through
    ''' this object.
    ''' </summary>
    Public Sub New(ByVal ProductSearchChannelWithPriceBookByteResult() As Byte)
        MyBase.New
        Me.ProductSearchChannelWithPriceBookByteResult = ProductSearchChannelWithPriceBookByteResult
    End Sub
End Class

''' <summary>
''' Request for ListDealerReturnItemWithTrackableRangeByte, with seven body fields written in Order
''' 0 through 6 inside the named wrapper element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListDealerReturnItemWithTrackableRangeByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ListDealerReturnItemWithTrackableRangeByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerID As Integer
    
    ''' <summary>
    ''' StartSerial, EndSerial and RangeQty are sent separately; nothing here checks that the range
    ''' and the quantity agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public StartSerial As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EndSerial As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public RangeQty As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public TrackableFormatID As Integer
    
    ''' <summary>
    ''' TrackableIDList is a single string, so any list separator or format it uses is a matter
    ''' between the caller and the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public TrackableIDList As String
    
    ''' <summary>
    ''' This field is named strDealerCode, while the product request uses DealerCode. Element names
    ''' follow field names, so the two are not interchangeable on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String)
        MyBase.New
        Me.DealerID = DealerID
        Me.StartSerial = StartSerial
        Me.EndSerial = EndSerial
        Me.RangeQty = RangeQty
        Me.TrackableFormatID = TrackableFormatID
        Me.TrackableIDList = TrackableIDList
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for ListDealerReturnItemWithTrackableRangeByte; its only body member is a
''' base64-encoded byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListDealerReturnItemWithTrackableRangeByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ListDealerReturnItemWithTrackableRangeByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ListDealerReturnItemWithTrackableRangeByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the array reference given, without copying it, just as the other byte-array
    ''' constructors do.
    ''' </summary>
    Public Sub New(ByVal ListDealerReturnItemWithTrackableRangeByteResult() As Byte)
        MyBase.New
        Me.ListDealerReturnItemWithTrackableRangeByteResult = ListDealerReturnItemWithTrackableRangeByteResult
    End Sub
End Class

''' <summary>
''' Request for SaveDealerReturnByteWithTransaction: one opaque byte payload followed by the dealer
''' code, at Order 0 and 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnByteWithTransaction", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveDealerReturnByteWithTransactionRequest
    
    ''' <summary>
    ''' byt goes out as base64 text. A Nothing array is passed through without any check, so
    ''' handling a missing payload is up to the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public byt() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal byt() As Byte, ByVal strDealerCode As String)
        MyBase.New
        Me.byt = byt
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for SaveDealerReturnByteWithTransaction, again a single base64 byte-array member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnByteWithTransactionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveDealerReturnByteWithTransactionResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaveDealerReturnByteWithTransactionResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the returned array reference as given.
    ''' </summary>
    Public Sub New(ByVal SaveDealerReturnByteWithTransactionResult() As Byte)
        MyBase.New
        Me.SaveDealerReturnByteWithTransactionResult = SaveDealerReturnByteWithTransactionResult
    End Sub
End Class

''' <summary>
''' Request for SaleDespatchSaveByte. Unlike the classes above, it has no EditorBrowsable attribute,
''' so it shows in IntelliSense normally. It carries two byte payloads plus despatch details.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchSaveByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public dsChangesByt() As Byte
    
    ''' <summary>
    ''' DespatchID, IsSucssesfull and sError appear in both this request and
    ''' SaleDespatchSaveByteResponse. Values the service returns arrive only in the response object,
    ''' so a caller must read them there and not from this one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public TypeOfDespatch As Integer
    
    ''' <summary>
    ''' dsConnectByt is a second, separate base64 payload after the scalar fields; swapping it with
    ''' dsChangesByt would still compile, because both are Byte arrays.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public dsConnectByt() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public sError As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows the Order values, so the two Byte-array arguments sit first and
    ''' fifth.
    ''' </summary>
    Public Sub New(ByVal dsChangesByt() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnectByt() As Byte, ByVal sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChangesByt = dsChangesByt
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
        Me.TypeOfDespatch = TypeOfDespatch
        Me.dsConnectByt = dsConnectByt
        Me.sError = sError
        Me.SiteID = SiteID
        Me.EmployeeID = EmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Response for SaleDespatchSaveByte: a DataSet result at Order 0, then updated values of three
''' fields that the request also sent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleDespatchSaveByteResponse
    
    ''' <summary>
    ''' The result is a System.Data.DataSet rather than bytes, so it travels in its own XML form and
    ''' not as base64 text.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleDespatchSaveByteResult As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DespatchID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsSucssesfull As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sError As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the DataSet and the three returned values in their Order sequence; the DataSet
    ''' reference is stored as given.
    ''' </summary>
    Public Sub New(ByVal SaleDespatchSaveByteResult As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal sError As String)
        MyBase.New
        Me.SaleDespatchSaveByteResult = SaleDespatchSaveByteResult
        Me.DespatchID = DespatchID
        Me.IsSucssesfull = IsSucssesfull
        Me.sError = sError
    End Sub
End Class
