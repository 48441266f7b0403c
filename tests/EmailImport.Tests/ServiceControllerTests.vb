Imports System.IO
Imports System.ServiceProcess
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' The ServiceController stand-in (stubs/ServiceControllerStandIn) driving the real service
''' (EmailReaderServicews.exe, beside the tests) under mono-service: jobs C1's status, C2, C3, C4.
''' Every test installs the service under a name of its own, so lock files and ImagePath keys do not
''' meet. The service reads the "Calritro Email Import" settings and the profiles from HKLM, which the
''' tests write, so run them with MONO_REGISTRY_PATH set to a scratch folder (and MONO_IOMAP=all, for
''' the service's backslash paths).
''' </summary>
<Collection("Registry settings")>
Public Class ServiceControllerTests
    Implements IDisposable

    Private Const ServicesKey As String = "SYSTEM\CurrentControlSet\Services\"
    Private Const SettingsKey As String = "Software\VB and VBA Program Settings\Calritro Email Import"
    Private Const ProfilesKey As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\"
    Private Shared ReadOnly Patience As TimeSpan = TimeSpan.FromSeconds(30)

    Private ReadOnly serviceName As String = "Calritro Email Import Test " & Guid.NewGuid().ToString("N").Substring(0, 8)
    ' Profile key names come back lowercased from GetSubKeyNames, and the service builds its paths
    ' from the ProfileName value, so the name is lowercase.
    Private ReadOnly profile As String = "sctest" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly logFolder As String = Path.Combine(Path.GetTempPath(), "calritro-sc-" & Guid.NewGuid().ToString("N"))
    Private controller As ServiceController
    Private settingsWereThere As Boolean = True

    Public Sub Dispose() Implements IDisposable.Dispose
        If controller IsNot Nothing Then
            controller.Refresh()
            If controller.Status = ServiceControllerStatus.Running Then
                controller.Stop()
                WaitFor(ServiceControllerStatus.Stopped)
            End If
            controller.Dispose()
        End If
        Registry.LocalMachine.DeleteSubKeyTree(ServicesKey & serviceName, False)
        Registry.LocalMachine.DeleteSubKeyTree(ProfilesKey & profile, False)
        If Not settingsWereThere Then Registry.LocalMachine.DeleteSubKeyTree(SettingsKey, False)
        If Directory.Exists(logFolder) Then Directory.Delete(logFolder, True)
    End Sub

    ''' <summary>
    ''' Installs the service as Windows would name it in the registry (ImagePath), with settings and
    ''' one active profile whose server refuses connections, so that OnStart logs and carries on.
    ''' </summary>
    Private Sub Install()
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso
           (String.IsNullOrEmpty(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")) OrElse Environment.GetEnvironmentVariable("MONO_IOMAP") <> "all") Then
            Throw New InvalidOperationException("Run these tests with MONO_REGISTRY_PATH set to a scratch folder and MONO_IOMAP=all.")
        End If
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EmailReaderServicews.exe")
        Assert.True(File.Exists(exe), "The service part's exe is not beside the tests: " & exe)
        Directory.CreateDirectory(logFolder)

        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(ServicesKey & serviceName)
            key.SetValue("ImagePath", exe)
        End Using
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(SettingsKey)
            settingsWereThere = key IsNot Nothing
        End Using
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(SettingsKey)
            key.SetValue("Interval", "60")
            key.SetValue("LogPath", logFolder)
            key.SetValue("WriteToLog", "True")
        End Using
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(ProfilesKey & profile)
            key.SetValue("ProfileName", profile)
            key.SetValue("ProfileStatus", "Active")
            key.SetValue("ServerPath", "http://127.0.0.1:9/calritroservices/wsMain.asmx")
            key.SetValue("DealerCode", "D1")
        End Using
        controller = New ServiceController(serviceName)
    End Sub

    Private Sub WaitFor(ByVal status As ServiceControllerStatus)
        Dim deadline As DateTime = DateTime.UtcNow + Patience
        Do
            controller.Refresh()
            If controller.Status = status OrElse DateTime.UtcNow > deadline Then Exit Do
            Threading.Thread.Sleep(200)
        Loop
        Assert.Equal(status, controller.Status)
    End Sub

    Private Function LogText() As String
        Dim log As String = Path.Combine(logFolder, profile, "CalritroEmailImportLog.txt")
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    Private ReadOnly Property LockFile As String
        Get
            Return Path.Combine(Path.GetTempPath(), serviceName.Replace(" "c, "_"c) & ".lock")
        End Get
    End Property

    <Fact>
    Public Sub Start_RunsTheService_AndStatusBecomesRunning()
        Install()
        Assert.Equal(ServiceControllerStatus.Stopped, controller.Status)

        controller.Start()

        WaitFor(ServiceControllerStatus.Running)
        Assert.True(controller.CanStop)
        Dim pid As Integer = Integer.Parse(File.ReadAllText(LockFile).Trim())
        Assert.True(Directory.Exists("/proc/" & pid), "The lock file's pid " & pid & " does not live.")
        Assert.Contains("Email Import Service Started", LogText())
    End Sub

    <Fact>
    Public Sub Stop_StopsTheService_AndStatusBecomesStopped()
        Install()
        controller.Start()
        WaitFor(ServiceControllerStatus.Running)

        controller.Stop()

        WaitFor(ServiceControllerStatus.Stopped)
        Assert.False(controller.CanStop)
        Assert.Contains("Email Import Service Stopped", LogText())
    End Sub

    <Fact>
    Public Sub Start_WithoutImagePath_Throws()
        controller = New ServiceController(serviceName)

        Assert.Throws(Of InvalidOperationException)(Sub() controller.Start())
        controller.Refresh()
        Assert.Equal(ServiceControllerStatus.Stopped, controller.Status)
    End Sub

    <Fact>
    Public Sub CanPauseAndContinue_IsFalse_AsTheServiceAcceptsNeither()
        controller = New ServiceController(serviceName)

        Assert.False(controller.CanPauseAndContinue)
        Assert.Throws(Of InvalidOperationException)(Sub() controller.Pause())
    End Sub

End Class
