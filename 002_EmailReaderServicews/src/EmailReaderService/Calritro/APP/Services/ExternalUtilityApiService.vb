' Wraps calls to the external utility WCF service that start email processing, either for one
' employee or for the Amazon email run. The constructor only stores the base URL, dealer code and
' credentials. Each call builds a fresh ServiceUtility from those values and takes its service
' client. It then makes one request with that helper's authentication object and closes the client
' in a Finally block, so the client is released whether the call returns or throws.
Imports EmailReaderService.ws
Imports System.ServiceModel
Namespace Global.EmailReaderService.Calritro.APP.Services
    Public Class ExternalUtilityApiService
        Implements IExternalUtilityApiService

        Private apiUserName As String = ""
        Private apiPassword As String = ""
        Private apiDealerCode As String = ""
        Private apiBaseUrl As String = ""

        Public Sub New(ByVal BaseUrl As String, ByVal DealerCode As String, ByVal UserName As String, ByVal Password As String)
            Me.apiBaseUrl = BaseUrl

            Me.apiDealerCode = DealerCode
            Me.apiUserName = UserName
            Me.apiPassword = Password
        End Sub

        Public Function NewEmailProcesser(ByVal empID As Integer) As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfint Implements IExternalUtilityApiService.NewEmailProcesser
            ' Keeps the base URL up to and including its last slash, so "a/b/c" becomes "a/b/".
            ' With no slash, LastIndexOf gives -1, the length becomes 0 and the host is empty.
            Dim apiHostUrl As String = Left(Me.apiBaseUrl, Me.apiBaseUrl.LastIndexOf("/") + 1)
            Dim apiService As New ServiceUtility(Me.apiUserName, Me.apiPassword, Me.apiDealerCode, apiHostUrl)
            Dim objWsExternalUtility As New EmailReaderService.wcfExternalUtility.ExternalUtilityServiceClient()

            Dim svc = apiService.ExternalUtilityService
            Try
                ' The client is taken before the Try, so if getting it fails there is nothing for
                ' the Finally to close.
                Return svc.NewEmailProcesser(empID, apiService.ExternalUtilityServiceAuthentication)
            Finally
                CloseClient(svc)
            End Try

        End Function

        Public Function NewEmailProcesserAmazon() As EmailReaderService.wcfExternalUtility.BusinessObjectOutOfint Implements IExternalUtilityApiService.NewEmailProcesserAmazon
            Dim apiHostUrl As String = Left(Me.apiBaseUrl, Me.apiBaseUrl.LastIndexOf("/") + 1)
            Dim apiService As New ServiceUtility(Me.apiUserName, Me.apiPassword, Me.apiDealerCode, apiHostUrl)
            Dim objWsExternalUtility As New EmailReaderService.wcfExternalUtility.ExternalUtilityServiceClient()

            Dim svc = apiService.ExternalUtilityService
            Try
                Return svc.NewEmailProcesserAmazonEmail(apiService.ExternalUtilityServiceAuthentication)
            Finally
                CloseClient(svc)
            End Try
        End Function

        ''' <summary>
        ''' Aborts a faulted channel because Close on it would throw, closes a healthy one
        ''' gracefully, and falls back to Abort if Close itself fails.
        ''' </summary>
        Private Shared Sub CloseClient(ByVal comm As ICommunicationObject)
            Try
                If comm.State = CommunicationState.Faulted Then comm.Abort() Else comm.Close()
            Catch
                comm.Abort()
            End Try
        End Sub

    End Class
End Namespace
