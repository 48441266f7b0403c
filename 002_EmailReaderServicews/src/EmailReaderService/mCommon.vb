Imports EmailReaderService.ws
Imports Microsoft.Win32
Namespace Global.EmailReaderService
''' <summary>
''' Shared by the service and the controller: the settings named "Calritro Email Import", the log
''' folder, the wsMain client and the machine details that the sign-in sends.
''' </summary>
Public Module mCommon
    ''' <summary>
    ''' One set of settings. bFound is False when nothing has been saved under that name yet.
    ''' </summary>
    Public Structure ConfigSettings
        Public bFound As Boolean
        Public StartingTime As Date
        Public FinishingTime As Date
        Public Interval As Double
        Public LogPath As String
        Public WriteToLog As Boolean
        Public Status As String
        Public LocalServiceAddress As String
        Public DealerCode As String
        Public UserName As String
        Public Password As String
    End Structure

    ''' <summary>
    ''' The folder that the service logs to, set from the settings' LogPath when that folder exists.
    ''' </summary>
    Public strLogFilePath As String = ""
    Public oWS As New wsMainSoapClient

    ''' <summary>
    ''' Settings are kept in HKLM beside the profiles, in the key of the settings' name.
    ''' </summary>
    Private Const SettingsRoot As String = "Software\VB and VBA Program Settings\"

    Public Function get_Config(ByVal sName As String) As ConfigSettings
        Dim oSetting As New ConfigSettings
        Dim oKey As RegistryKey = Registry.LocalMachine.OpenSubKey(SettingsRoot & sName)
        If oKey Is Nothing Then Return oSetting
        oSetting.bFound = True
        oSetting.StartingTime = CDate(oKey.GetValue("StartingTime", "00:00:00"))
        oSetting.FinishingTime = CDate(oKey.GetValue("FinishingTime", "00:00:00"))
        oSetting.Interval = Val(oKey.GetValue("Interval", "0"))
        oSetting.LogPath = CStr(oKey.GetValue("LogPath", ""))
        oSetting.WriteToLog = CBool(oKey.GetValue("WriteToLog", "False"))
        oSetting.Status = CStr(oKey.GetValue("Status", ""))
        oSetting.LocalServiceAddress = CStr(oKey.GetValue("LocalServiceAddress", ""))
        oSetting.DealerCode = CStr(oKey.GetValue("DealerCode", ""))
        oSetting.UserName = CStr(oKey.GetValue("UserName", ""))
        oSetting.Password = CStr(oKey.GetValue("Password", ""))
        oKey.Close()
        Return oSetting
    End Function

    Public Sub set_Config(ByVal sName As String, ByVal oSetting As ConfigSettings)
        Dim oKey As RegistryKey = Registry.LocalMachine.CreateSubKey(SettingsRoot & sName)
        oKey.SetValue("StartingTime", oSetting.StartingTime.ToString("HH:mm:ss"))
        oKey.SetValue("FinishingTime", oSetting.FinishingTime.ToString("HH:mm:ss"))
        oKey.SetValue("Interval", Str(oSetting.Interval).Trim)
        oKey.SetValue("LogPath", oSetting.LogPath & "")
        oKey.SetValue("WriteToLog", oSetting.WriteToLog.ToString)
        oKey.SetValue("Status", oSetting.Status & "")
        oKey.SetValue("LocalServiceAddress", oSetting.LocalServiceAddress & "")
        oKey.SetValue("DealerCode", oSetting.DealerCode & "")
        oKey.SetValue("UserName", oSetting.UserName & "")
        oKey.SetValue("Password", oSetting.Password & "")
        oKey.Close()
    End Sub

    Public Function GetMachineName() As String
        Return Environment.MachineName
    End Function

    ''' <summary>
    ''' The first IPv4 address of the host, or "" when the name can't be resolved.
    ''' </summary>
    Public Function GetLocalIPAddress(ByVal sHost As String) As String
        Try
            For Each oAddress As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(sHost)
                If oAddress.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then Return oAddress.ToString
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Passwords go to the back end as the Base64 text of their UTF-8 bytes.
    ''' </summary>
    Public Function EncodePassword(ByVal sPassword As String) As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(sPassword & ""))
    End Function

    ''' <summary>
    ''' The MAC address of the first working network card that is not the loopback, or "".
    ''' </summary>
    Public Function GetMACAddress() As String
        For Each oCard As System.Net.NetworkInformation.NetworkInterface In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
            If oCard.OperationalStatus = System.Net.NetworkInformation.OperationalStatus.Up AndAlso oCard.NetworkInterfaceType <> System.Net.NetworkInformation.NetworkInterfaceType.Loopback Then
                Return oCard.GetPhysicalAddress.ToString
            End If
        Next
        Return ""
    End Function
End Module
End Namespace
