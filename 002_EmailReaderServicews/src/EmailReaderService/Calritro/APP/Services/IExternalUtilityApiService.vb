' Declares two email-processor calls that, unlike the matching IExternalUtilityService operations,
' take no Authentication argument.
Imports EmailReaderService.ws
Imports EmailReaderService.wcfExternalUtility
Namespace Global.EmailReaderService.Calritro.APP.Services
    Public Interface IExternalUtilityApiService
        Function NewEmailProcesser(ByVal empID As Integer) As BusinessObjectOutOfint
        Function NewEmailProcesserAmazon() As BusinessObjectOutOfint
    End Interface
End Namespace
