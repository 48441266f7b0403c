' Holds the API user name, password, dealer code and base URL given at construction and exposes
' them read-only. From these it builds what a caller needs to reach the external utility WCF
' service: a client pointed at the base URL plus ExternalUtilityService.svc, and an Authentication
' object carrying the same credentials. The client is made anew on every read, while the
' Authentication object is built on first read and then reused.
Imports EmailReaderService.ws
Imports EmailReaderService
Imports EmailReaderService.tfs1
Imports System.Data.SqlClient
Imports EmailReaderService.wcfExternalUtility
Namespace Global.EmailReaderService
Public Class ServiceUtility
    Private m_ApiBaseUrl As String
    Private m_APIUserName As String
    Private m_APIDealerCode As String
    Private m_APIPassword As String

    ''' <summary>
    ''' Cache for the Authentication object; it stays Nothing until
    ''' ExternalUtilityServiceAuthentication is first read.
    ''' </summary>
    Private wcfExternalUtilityServiceAuthentication As wcfExternalUtility.Authentication = Nothing

    Private APPLICATION_SECURITYSERVICE As String = "APPLICATION_SECURITYSERVICE"
    Private APPLICATION_UTILITYSERVICE As String = "APPLICATION_UTILITYSERVICE"
    Private APP_APPLICATION_LANGUAGESERVICE As String = "APP_APPLICATION_LANGUAGESERVICE"
    Private APP_APPLICATION_COMMISSIONRECONCILIATIONSERVICE As String = "APP_APPLICATION_COMMISSIONRECONCILIATIONSERVICE"
    Private APP_APPLICATION_CUSTOMERSERVICE As String = "APP_APPLICATION_CUSTOMERSERVICE"
    Private APP_APPLICATION_LEADSERVICE As String = "APP_APPLICATION_LEADSERVICE"
    Private APP_APPLICATION_MARKETINGSERVICE As String = "APP_APPLICATION_MARKETINGSERVICE"
    Private APP_APPLICATION_PAYMENTSERVICE As String = "APP_APPLICATION_PAYMENTSERVICE"
    Private APP_APPLICATION_CONNECTIONSERVICE As String = "APP_APPLICATION_CONNECTIONSERVICE"
    Private APP_APPLICATION_INTEGRATIONSERVICE As String = "APP_APPLICATION_INTEGRATIONSERVICE"
    Private APP_APPLICATION_DEALBUILDERSERVICE As String = "APP_APPLICATION_DEALBUILDERSERVICE"
    Private APP_APPLICATION_SALE_SERVICE As String = "APP_APPLICATION_SALE_SERVICE"
    Private APP_APPLICATION_EXTERNALUTILITY_SERVICE As String = "APP_APPLICATION_EXTERNALUTILITY_SERVICE"
    Private APP_APPLICATION_STOCK_SERVICE As String = "APP_APPLICATION_STOCK_SERVICE"

    ''' <summary>
    ''' No argument is checked, so Nothing or empty values are stored as given and only show up once
    ''' the endpoint or Authentication object is built from them.
    ''' </summary>
    Public Sub New(ByVal user As String, ByVal password As String, ByVal dealerCode As String, ByVal baseURL As String)
        m_ApiBaseUrl = baseURL
        m_APIUserName = user
        m_APIDealerCode = dealerCode
        m_APIPassword = password
    End Sub

    Public ReadOnly Property APIBaseUrl() As String
        Get
            Return m_ApiBaseUrl
        End Get
    End Property

    Public ReadOnly Property APIUserName() As String
        Get
            Return m_APIUserName
        End Get
    End Property

    Public ReadOnly Property APIPassword() As String
        Get
            Return m_APIPassword
        End Get
    End Property

    Public ReadOnly Property APIDealerCode() As String
        Get
            Return m_APIDealerCode
        End Get
    End Property

    Public ReadOnly Property ExternalUtilityService() As wcfExternalUtility.ExternalUtilityServiceClient
        Get
            ' Each read makes a separate client, so the caller owns the one it gets and should
            ' close it; two reads never share a channel.
            Dim coms As wcfExternalUtility.ExternalUtilityServiceClient = New wcfExternalUtility.ExternalUtilityServiceClient()
            ' The base URL is joined with no separator, so it must end with a slash: a base ending
            ' in api/ gives api/ExternalUtilityService.svc, while one ending in api gives
            ' apiExternalUtilityService.svc.
            coms.Endpoint.Address = New System.ServiceModel.EndpointAddress(Me.APIBaseUrl & "ExternalUtilityService.svc")
            Return coms
        End Get
    End Property

    Public ReadOnly Property ExternalUtilityServiceAuthentication() As wcfExternalUtility.Authentication
        Get
            ' Built once per instance. The credential fields cannot change after construction, so
            ' the cached copy always matches them. Every caller gets the same object, so a change
            ' one caller makes to it is seen by the others.
            If wcfExternalUtilityServiceAuthentication Is Nothing Then
                wcfExternalUtilityServiceAuthentication = New wcfExternalUtility.Authentication()
                wcfExternalUtilityServiceAuthentication.UserName = Me.APIUserName
                wcfExternalUtilityServiceAuthentication.Password = Me.APIPassword
                wcfExternalUtilityServiceAuthentication.DealerCode = Me.APIDealerCode
                ' Always False for objects built here, whatever credentials were supplied.
                wcfExternalUtilityServiceAuthentication.IsAPIUser = False
            End If
            Return wcfExternalUtilityServiceAuthentication
        End Get
    End Property


End Class
End Namespace
