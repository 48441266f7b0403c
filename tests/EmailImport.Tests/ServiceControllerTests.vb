Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports EmailReaderController
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' The controller's service commands and the status they show, through its own code: modMain's
''' tray menu, as CreateMenu builds it, and the Settings window's Start Service and Stop Service
''' buttons, in this process on the test's thread (run under Xvfb). modMain's controller,
''' New ServiceController("Calritro Email Import"), runs the real EmailReaderServicews.exe (beside the
''' tests, its ImagePath written under HKLM) under mono-service. Each test lets modMain's timer tick
''' (mobTimer_Elapsed, which calls GetServiceStatus) until the menu shows the state. The service reads
''' the settings and the profile from HKLM, so run with MONO_REGISTRY_PATH set to a scratch folder and
''' MONO_IOMAP=all.
''' </summary>
<Collection("Registry settings")>
Public Class ServiceControllerTests
    Implements IDisposable

    Private Const ServiceName As String = "Calritro Email Import"
    Private Const ServiceKey As String = "SYSTEM\CurrentControlSet\Services\" & ServiceName
    Private Const SettingsKey As String = "Software\VB and VBA Program Settings\" & ServiceName
    ' Where the stand-in's mono-service keeps the service's pid.
    Private Shared ReadOnly LockFile As String = Path.Combine(Path.GetTempPath(), ServiceName.Replace(" "c, "_"c) & ".lock")
    Private Shared ReadOnly Patience As TimeSpan = TimeSpan.FromSeconds(30)
    Private Shared ReadOnly Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Static

    ' Profile key names come back lowercased from GetSubKeyNames, so the name is lowercase.
    Private ReadOnly profile As String = "sctest" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly run As ServiceRun
    Private ReadOnly settingsWereThere As Boolean
    Private ReadOnly oldDirectory As String = Environment.CurrentDirectory
    Private ReadOnly menu As New ContextMenu()
    Private ReadOnly icon As New NotifyIcon()
    Private settings As frmSettings

    ''' <summary>
    ''' The service installed as Windows names it (ImagePath), settings and one profile whose server
    ''' refuses connections (OnStart logs and carries on), and modMain's icon, menu and controller as
    ''' its main sets them up; the program runs from its own folder, where its icons lie.
    ''' </summary>
    Public Sub New()
        If String.IsNullOrEmpty(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")) OrElse Environment.GetEnvironmentVariable("MONO_IOMAP") <> "all" Then
            Throw New InvalidOperationException("Run these tests with MONO_REGISTRY_PATH set to a scratch folder and MONO_IOMAP=all.")
        End If
        If ServiceRun.LivePid(LockFile) <> 0 Then Throw New InvalidOperationException("A service """ & ServiceName & """ already runs (" & LockFile & ").")
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EmailReaderServicews.exe")
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(ServiceKey)
            key.SetValue("ImagePath", exe)
        End Using
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(SettingsKey)
            settingsWereThere = key IsNot Nothing
        End Using
        run = New ServiceRun(60)
        run.AddProfile(profile, "http://127.0.0.1:9/calritroservices/wsMain.asmx", "D1")

        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        GetType(modMain).GetField("mobNotifyIcon", Flags).SetValue(Nothing, icon)
        GetType(modMain).GetProperty("mobContextMenu", Flags).SetValue(Nothing, menu)
        GetType(modMain).GetMethod("CreateMenu", Flags).Invoke(Nothing, Nothing)
        GetType(modMain).GetField("mobServiceController", Flags).SetValue(Nothing, New ServiceProcess.ServiceController(ServiceName))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If settings IsNot Nothing Then settings.Dispose()
        ' The service that a test started: SIGTERM, as a stop.
        ServiceRun.StopByLockFile(LockFile)
        If File.Exists(LockFile) Then File.Delete(LockFile)
        GetType(modMain).GetField("mobServiceController", Flags).SetValue(Nothing, Nothing)
        GetType(modMain).GetField("mobNotifyIcon", Flags).SetValue(Nothing, Nothing)
        GetType(modMain).GetProperty("mobContextMenu", Flags).SetValue(Nothing, Nothing)
        icon.Dispose()
        menu.Dispose()
        Environment.CurrentDirectory = oldDirectory
        run.Dispose()
        Registry.LocalMachine.DeleteSubKeyTree(ServiceKey, False)
        If Not settingsWereThere Then Registry.LocalMachine.DeleteSubKeyTree(SettingsKey, False)
    End Sub

    ''' <summary>
    ''' Runs the command (a menu click or a button), answering OK to its message boxes; their texts.
    ''' </summary>
    Private Shared Function Command(ByVal act As Action) As List(Of String)
        Return Answering(act, Sub(box) box.DialogResult = DialogResult.OK)
    End Function

    ''' <summary>
    ''' Lets modMain's one-second timer tick until the menu's item (0 Stop, 3 Start) is enabled, then
    ''' returns the service items that show (of Stop, Pause, Continue, Start), each with + if enabled.
    ''' </summary>
    Private Function TickUntilEnabled(ByVal item As Integer) As String
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do
            modMain.mobTimer_Elapsed(Nothing, Nothing)
            If menu.MenuItems(item).Enabled OrElse watch.Elapsed > Patience Then Exit Do
            Threading.Thread.Sleep(250)
        Loop
        Return String.Join(" ", menu.MenuItems.Cast(Of MenuItem)().Take(4).Where(Function(m) m.Visible).Select(Function(m) m.Text & If(m.Enabled, "+", "-")))
    End Function

    Private Function OpenSettings() As frmSettings
        settings = New frmSettings()
        Command(Sub() settings.Show())
        Return settings
    End Function

    <Fact>
    Public Sub StartInTheTrayMenu_StartsTheService_AndTheMenuTurnsToRunning_WithPauseAndContinueHidden()
        Assert.Equal({"Service started successfully."}, Command(Sub() menu.MenuItems(3).PerformClick()))

        run.WaitForLog(profile, "Email Import Service Started", 30)
        Assert.Equal("Stop+ Start-", TickUntilEnabled(0))
    End Sub

    <Fact>
    Public Sub StopInTheTrayMenu_StopsTheService_AndTheMenuGoesBackToStopped()
        Command(Sub() menu.MenuItems(3).PerformClick())
        TickUntilEnabled(0)

        Assert.Equal({"Service stopped successfully."}, Command(Sub() menu.MenuItems(0).PerformClick()))

        run.WaitForLog(profile, "Email Import Service Stopped", 30)
        Assert.Equal("Stop- Start+", TickUntilEnabled(3))
    End Sub

    <Fact>
    Public Sub StartAndStopServiceInTheSettingsWindow_StartAndStopTheService_AndTheMenuFollows()
        OpenSettings()

        Assert.Equal({"Service started successfully."}, Command(Sub() FormDriver.Member(Of Button)(settings, "btnRestartService").PerformClick()))
        run.WaitForLog(profile, "Email Import Service Started", 30)
        Assert.Equal("Stop+ Start-", TickUntilEnabled(0))

        Assert.Equal({"Service stopped successfully."}, Command(Sub() FormDriver.Member(Of Button)(settings, "btnVerifyService").PerformClick()))
        run.WaitForLog(profile, "Email Import Service Stopped", 30)
        Assert.Equal("Stop- Start+", TickUntilEnabled(3))
    End Sub

End Class
