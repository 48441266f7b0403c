' Declares the message contract a client uses to call a remote external-utility service: one
' data-contract enum and one service contract interface. The operations read and insert pending
' emails, list email templates, update email send status, list external processes, run the
' NewEmailProcesser operations, and fetch campaign prospects and rental email details. Each
' operation is declared twice, as a blocking form and a Task-returning form. Both forms carry the
' same Action and ReplyAction, so they map to one message exchange. Every operation takes an
' Authentication argument. The interface holds no state, so calls need no particular order.
Imports EmailReaderService.ws
Namespace Global.EmailReaderService.wcfExternalUtility
''' <summary>
''' The Name and Namespace given in the DataContract attribute decide how this enum appears in
''' messages, and the VB type name does not. Renaming the enum in VB leaves the wire unchanged,
''' while editing these strings breaks agreement with the service.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute(Name:="ObjectState", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
Public Enum ObjectState As Integer

    ''' <summary>
    ''' EnumMember marks each value for serialization, and members travel by name, so renaming a
    ''' member breaks the exchange even if its number stays the same. NONE is 0, the value an unset
    ''' ObjectState field holds.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    NONE = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    [NEW] = 1

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    MODIFY = 2

    ''' <summary>
    ''' DELETE is the highest value, 3. A value outside 0 to 3 has no member and cannot be
    ''' serialized.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    DELETE = 3
End Enum

''' <summary>
''' ConfigurationName is the contract name the client endpoint configuration must use. Renaming the
''' interface leaves it unchanged, but editing this string needs a matching configuration change.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="wcfExternalUtility.IExternalUtilityService")>  _
Public Interface IExternalUtilityService
    
    ''' <summary>
    ''' Parameter names such as EmailType and pAuthentication become element names in the request
    ''' body. Renaming them changes the message the service receives, even though VB callers would
    ''' still compile.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailPendingList", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailPendingListResponse")>  _
    Function EmailPendingList(ByVal pAuthentication As Authentication, ByVal EmailType As Integer) As BusinessObjectOutOfPendingEmailt2eLgMXP
    
    ''' <summary>
    ''' This is the Task form of EmailPendingList and shares its Action, so the pair counts as one
    ''' operation and both attributes must be edited together.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailPendingList", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailPendingListResponse")>  _
    Function EmailPendingListAsync(ByVal pAuthentication As Authentication, ByVal EmailType As Integer) As System.Threading.Tasks.Task(Of BusinessObjectOutOfPendingEmailt2eLgMXP)
    
    ''' <summary>
    ''' Unlike EmailPendingList, Authentication comes second here, after the PendingEmail to insert.
    ''' It returns the same result type as the list call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailPendingInsert", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailPendingInsertResponse")>  _
    Function EmailPendingInsert(ByVal pSaveParams As PendingEmail, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPendingEmailt2eLgMXP
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailPendingInsert", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailPendingInsertResponse")>  _
    Function EmailPendingInsertAsync(ByVal pSaveParams As PendingEmail, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfPendingEmailt2eLgMXP)
    
    ''' <summary>
    ''' The result is a string wrapped in BusinessObjectOutOfstring. UpdatePendingEmailStatus takes
    ''' the same ExternalUtilitySearchParams type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetEmailDynamicData", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetEmailDynamicDataResponse")>  _
    Function GetEmailDynamicData(ByVal pSearchParams As ExternalUtilitySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfstring
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetEmailDynamicData", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetEmailDynamicDataResponse")>  _
    Function GetEmailDynamicDataAsync(ByVal pSearchParams As ExternalUtilitySearchParams, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfstring)
    
    ''' <summary>
    ''' Takes no filter at all. EmailTemplateListByEmailType below adds an integer EmailType and
    ''' returns the same result type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailTemplateList", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailTemplateListResponse")>  _
    Function EmailTemplateList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfEmailTemplatet2eLgMXP
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailTemplateList", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailTemplateListResponse")>  _
    Function EmailTemplateListAsync(ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfEmailTemplatet2eLgMXP)
    
    ''' <summary>
    ''' The ReplyAction is split with &amp; across two lines. The joined text is one string, and it
    ''' must equal the reply action the service sends.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailType", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailTypeRespons"& _ 
        "e")>  _
    Function EmailTemplateListByEmailType(ByVal pAuthentication As Authentication, ByVal EmailType As Integer) As BusinessObjectOutOfEmailTemplatet2eLgMXP
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailType", ReplyAction:="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailTypeRespons"& _ 
        "e")>  _
    Function EmailTemplateListByEmailTypeAsync(ByVal pAuthentication As Authentication, ByVal EmailType As Integer) As System.Threading.Tasks.Task(Of BusinessObjectOutOfEmailTemplatet2eLgMXP)
    
    ''' <summary>
    ''' Declared as a Sub with no result, but it is not marked one-way and has a ReplyAction. The
    ''' blocking call therefore still waits for the service's reply, and its Async form returns a
    ''' plain Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatus", ReplyAction:="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatusResponse")>  _
    Sub UpdatePendingEmailStatus(ByVal pSearchParams As ExternalUtilitySearchParams, ByVal pAuthentication As Authentication)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatus", ReplyAction:="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatusResponse")>  _
    Function UpdatePendingEmailStatusAsync(ByVal pSearchParams As ExternalUtilitySearchParams, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task
    
    ''' <summary>
    ''' Same shape as UpdatePendingEmailStatus, but it takes an AmazonEmailSendSaveParam, the only
    ''' operation here that uses that type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/UpdateEmailStatusForAmazon", ReplyAction:="http://tempuri.org/IExternalUtilityService/UpdateEmailStatusForAmazonResponse")>  _
    Sub UpdateEmailStatusForAmazon(ByVal pSearchParams As AmazonEmailSendSaveParam, ByVal pAuthentication As Authentication)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/UpdateEmailStatusForAmazon", ReplyAction:="http://tempuri.org/IExternalUtilityService/UpdateEmailStatusForAmazonResponse")>  _
    Function UpdateEmailStatusForAmazonAsync(ByVal pSearchParams As AmazonEmailSendSaveParam, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task
    
    ''' <summary>
    ''' The parameter is named searchParam rather than pSearchParams. Because the name is part of
    ''' the message, it must stay as the service expects.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/ExternalProcessesList", ReplyAction:="http://tempuri.org/IExternalUtilityService/ExternalProcessesListResponse")>  _
    Function ExternalProcessesList(ByVal searchParam As ExternalUtilitySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfExternalProcessS1uKbDS_S
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/ExternalProcessesList", ReplyAction:="http://tempuri.org/IExternalUtilityService/ExternalProcessesListResponse")>  _
    Function ExternalProcessesListAsync(ByVal searchParam As ExternalUtilitySearchParams, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfExternalProcessS1uKbDS_S)
    
    ''' <summary>
    ''' Takes an integer empID ahead of Authentication and returns BusinessObjectOutOfint.
    ''' IExternalUtilityApiService.NewEmailProcesser has the same empID argument without
    ''' Authentication.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/NewEmailProcesser", ReplyAction:="http://tempuri.org/IExternalUtilityService/NewEmailProcesserResponse")>  _
    Function NewEmailProcesser(ByVal empID As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfint
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/NewEmailProcesser", ReplyAction:="http://tempuri.org/IExternalUtilityService/NewEmailProcesserResponse")>  _
    Function NewEmailProcesserAsync(ByVal empID As Integer, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfint)
    
    ''' <summary>
    ''' The Amazon variant takes only Authentication, and its operation name ends in AmazonEmail.
    ''' The API interface names its similar method NewEmailProcesserAmazon.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/NewEmailProcesserAmazonEmail", ReplyAction:="http://tempuri.org/IExternalUtilityService/NewEmailProcesserAmazonEmailRes"& _ 
        "ponse")>  _
    Function NewEmailProcesserAmazonEmail(ByVal pAuthentication As Authentication) As BusinessObjectOutOfint
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/NewEmailProcesserAmazonEmail", ReplyAction:="http://tempuri.org/IExternalUtilityService/NewEmailProcesserAmazonEmailRes"& _ 
        "ponse")>  _
    Function NewEmailProcesserAmazonEmailAsync(ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfint)
    
    ''' <summary>
    ''' The two campaign operations are keyed differently: this one by a bare integer
    ''' CampaignEmailID, and LoadProspectByCampaign by a search-parameter object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateList", ReplyAction:="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateListRespo"& _ 
        "nse")>  _
    Function CampaignEmailTemplateList(ByVal CampaignEmailID As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateList", ReplyAction:="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateListRespo"& _ 
        "nse")>  _
    Function CampaignEmailTemplateListAsync(ByVal CampaignEmailID As Integer, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP)
    
    ''' <summary>
    ''' Takes a CampaignEmailSendSearchParam named sParam, followed by Authentication. The result
    ''' wraps prospect results for the campaign.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaign", ReplyAction:="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaignResponse"& _ 
        "")>  _
    Function LoadProspectByCampaign(ByVal sParam As CampaignEmailSendSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaign", ReplyAction:="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaignResponse"& _ 
        "")>  _
    Function LoadProspectByCampaignAsync(ByVal sParam As CampaignEmailSendSearchParam, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP)
    
    ''' <summary>
    ''' GetRentalSimSwapDetails and GetRentalDIDDetails take the same RentalEmailDetailsParams and
    ''' return the same result type. Only the Action tells the service which lookup to run.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetails", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetailsResponse"& _ 
        "")>  _
    Function GetRentalSimSwapDetails(ByVal rentalEmailDetailsParams As RentalEmailDetailsParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRentalEmailDetailsDbrSBaXy
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetails", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetailsResponse"& _ 
        "")>  _
    Function GetRentalSimSwapDetailsAsync(ByVal rentalEmailDetailsParams As RentalEmailDetailsParams, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfRentalEmailDetailsDbrSBaXy)
    
    ''' <summary>
    ''' The parameter keeps the name rentalEmailDetailsParams, identical to its type name apart from
    ''' case. As with every operation, that name is sent as an element name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetails", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetailsResponse")>  _
    Function GetRentalDIDDetails(ByVal rentalEmailDetailsParams As RentalEmailDetailsParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRentalEmailDetailsDbrSBaXy
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetails", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetailsResponse")>  _
    Function GetRentalDIDDetailsAsync(ByVal rentalEmailDetailsParams As RentalEmailDetailsParams, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfRentalEmailDetailsDbrSBaXy)
    
    ''' <summary>
    ''' Takes a RentalDocumentEmailSendDetailSearchParam. The ReplyAction is split mid-word across
    ''' two lines, and the parts join into one string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendDetails", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendD"& _ 
        "etailsResponse")>  _
    Function GetRentalDocumentEmailSendDetails(ByVal searchParam As RentalDocumentEmailSendDetailSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP
    
    ''' <summary>
    ''' Like every Async member here, this returns a Task that completes when the reply arrives,
    ''' without blocking the caller's thread.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendDetails", ReplyAction:="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendD"& _ 
        "etailsResponse")>  _
    Function GetRentalDocumentEmailSendDetailsAsync(ByVal searchParam As RentalDocumentEmailSendDetailSearchParam, ByVal pAuthentication As Authentication) As System.Threading.Tasks.Task(Of BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP)
End Interface
End Namespace
