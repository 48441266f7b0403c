Imports System.Diagnostics
Imports System.IO
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' Runs the real service (EmailReaderServicews.exe, beside the tests) under mono-service, the
''' replacement here for the Windows service manager, with settings written through
''' mCommon.set_Config and profile keys in HKLM. Run with MONO_REGISTRY_PATH set to a scratch
''' folder and MONO_IOMAP=all.
''' </summary>
Public Class ServiceRun
    Implements IDisposable

    Public Const ProfilesKey As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\"
    Public ReadOnly LogFolder As String = Path.Combine(Path.GetTempPath(), "calritro-log-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly lockFile As String = Path.Combine(Path.GetTempPath(), "calritro-" & Guid.NewGuid().ToString("N") & ".lock")
    Private ReadOnly profiles As New List(Of String)

    ''' <summary>
    ''' Writes the settings. The daily window is put six hours away, so every run is an immediate
    ''' one, every interval (minutes) outside the window.
    ''' </summary>
    Public Sub New(ByVal interval As Double)
        Directory.CreateDirectory(LogFolder)
        Dim config As mCommon.ConfigSettings = mCommon.get_Config("Calritro Email Import")
        config.LogPath = LogFolder
        config.Interval = interval
        config.WriteToLog = True
        config.StartingTime = Now.AddHours(6)
        config.FinishingTime = Now.AddHours(6)
        mCommon.set_Config("Calritro Email Import", config)
    End Sub

    ''' <summary>
    ''' Adds a profile key; a Nothing value is left out of the key.
    ''' </summary>
    Public Sub AddProfile(ByVal name As String, ByVal serverPath As String, ByVal dealerCode As String, Optional ByVal userName As String = "admin", Optional ByVal password As String = BackendFixture.Password)
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(ProfilesKey & name)
            key.SetValue("ProfileName", name)
            If serverPath IsNot Nothing Then key.SetValue("ServerPath", serverPath)
            If dealerCode IsNot Nothing Then key.SetValue("DealerCode", dealerCode)
            key.SetValue("UserName", userName)
            key.SetValue("Password", password)
        End Using
        profiles.Add(name)
    End Sub

    ''' <summary>
    ''' Starts the service; a locale (LC_ALL) gives it that culture's clock.
    ''' </summary>
    Public Sub Start(Optional ByVal locale As String = Nothing)
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EmailReaderServicews.exe")
        Dim info As New ProcessStartInfo("mono-service", "-l:" & lockFile & " -d:" & Path.GetDirectoryName(exe) & " " & exe) With {.UseShellExecute = False}
        If locale IsNot Nothing Then info.EnvironmentVariables("LC_ALL") = locale
        Process.Start(info).WaitForExit()
    End Sub

    Public Function IsRunning() As Boolean
        Return LivePid(lockFile) <> 0
    End Function

    ''' <summary>
    ''' The pid in the lock file while that process lives, else 0.
    ''' </summary>
    Public Shared Function LivePid(ByVal lockFile As String) As Integer
        Dim pid As Integer
        If File.Exists(lockFile) AndAlso Integer.TryParse(File.ReadAllText(lockFile).Trim(), pid) AndAlso Directory.Exists("/proc/" & pid) Then Return pid
        Return 0
    End Function

    Public Sub [Stop]()
        StopByLockFile(lockFile)
    End Sub

    ''' <summary>
    ''' SIGTERM to the lock file's pid, as mono-service takes a stop; waits for the process to end.
    ''' </summary>
    Public Shared Sub StopByLockFile(ByVal lockFile As String)
        Dim pid As Integer = LivePid(lockFile)
        If pid = 0 Then Return
        Process.Start("kill", "-TERM " & pid).WaitForExit()
        Dim deadline As DateTime = DateTime.UtcNow.AddSeconds(20)
        Do While Directory.Exists("/proc/" & pid) AndAlso DateTime.UtcNow < deadline
            Threading.Thread.Sleep(200)
        Loop
    End Sub

    Public Function Log(ByVal profile As String) As String
        Dim file As String = Path.Combine(LogFolder, profile, "CalritroEmailImportLog.txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    ''' <summary>
    ''' Waits until the profile's log holds the text, count times.
    ''' </summary>
    Public Function WaitForLog(ByVal profile As String, ByVal text As String, ByVal seconds As Integer, Optional ByVal count As Integer = 1) As String
        Dim deadline As DateTime = DateTime.UtcNow.AddSeconds(seconds)
        Do
            Dim found As String = Log(profile)
            If (found.Length - found.Replace(text, "").Length) \ text.Length >= count Then Return found
            If DateTime.UtcNow > deadline Then Assert.Contains(text, found)
            Threading.Thread.Sleep(250)
        Loop
    End Function

    ''' <summary>
    ''' Waits until the service has stored the value in the profile's key (its registry writes
    ''' reach the disk a moment after the log line), and returns what is there then.
    ''' </summary>
    Public Shared Function WaitForValue(ByVal profile As String, ByVal name As String, ByVal expected As String, Optional ByVal seconds As Integer = 10) As String
        Dim deadline As DateTime = DateTime.UtcNow.AddSeconds(seconds)
        Do
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(ProfilesKey & profile)
                Dim found As String = CStr(key.GetValue(name, ""))
                If found = expected OrElse DateTime.UtcNow > deadline Then Return found
            End Using
            Threading.Thread.Sleep(250)
        Loop
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        For Each name As String In profiles
            Registry.LocalMachine.DeleteSubKeyTree(ProfilesKey & name, False)
        Next
        Directory.Delete(LogFolder, True)
    End Sub
End Class

''' <summary>
''' The service's start and stop, with the start's checks of each profile; and the daily window
''' that makes a run a scheduled one.
''' </summary>
<Collection("Registry settings")>
Public Class ServiceStartStopTests

    <Fact>
    Public Sub Start_LogsStartedAndResetsStatus_AndStop_LogsStopped()
        Using run As New ServiceRun(60)
            run.AddProfile("s1shop", "http://127.0.0.1:9/calritroservices/wsMain.asmx", "D1")
            run.Start()
            run.WaitForLog("s1shop", "Email Import Service Started", 30)
            Assert.Equal("Not Started", ServiceRun.WaitForValue("s1shop", "Status", "Not Started"))

            run.Stop()

            run.WaitForLog("s1shop", "Email Import Service Stopped", 10)
        End Using
    End Sub

    <Fact>
    Public Sub Start_WithoutDealerCode_LogsIt_AndDoesNotStart()
        Using run As New ServiceRun(60)
            run.AddProfile("s1nodealer", "http://127.0.0.1:9/calritroservices/wsMain.asmx", Nothing)
            run.Start()

            Dim log As String = run.WaitForLog("s1nodealer", "Dealer code not found in registry", 30)
            Assert.DoesNotContain("Email Import Service Started", log)
        End Using
    End Sub

    <Fact>
    Public Sub Start_BeforeAnyProfileIsSaved_KeepsRunning()
        Registry.LocalMachine.DeleteSubKeyTree(ServiceRun.ProfilesKey.TrimEnd("\"c), False)
        Using run As New ServiceRun(60)
            run.Start()
            Threading.Thread.Sleep(3000)
            Assert.True(run.IsRunning(), "The service ended at its start.")
        End Using
    End Sub

    ''' <summary>
    ''' On a 12-hour clock ("h:mm tt") the times of day must be compared as times: the window is
    ''' picked so that it holds the next minutes, while its ends, compared as text, would not.
    ''' </summary>
    <Fact>
    Public Sub Run_InsideTheDailyWindow_IsTheScheduledRun_OnA12HourClock()
        Dim clock As New Globalization.CultureInfo("en-US")
        Dim shown As Func(Of DateTime, String) = Function(time) time.ToString("h:mm tt", clock)
        Dim window As DateTime() = Nothing
        Do While window Is Nothing
            Dim minute As DateTime = Today.AddMinutes(Math.Floor(Now.TimeOfDay.TotalMinutes))
            Dim soon As String() = {shown(minute), shown(minute.AddMinutes(1)), shown(minute.AddMinutes(2))}
            For away As Integer = 3 To If(minute.AddMinutes(2).Date = Today, 1439, 0)
                Dim before As DateTime = minute.AddMinutes(-away), after As DateTime = minute.AddMinutes(away)
                If before.Date = Today AndAlso soon.All(Function(text) String.CompareOrdinal(shown(before), text) > 0) Then window = {before, Today.AddMinutes(1439)}
                If after.Date = Today AndAlso soon.All(Function(text) String.CompareOrdinal(shown(after), text) < 0) Then window = {Today, after}
                If window IsNot Nothing Then Exit For
            Next
            If window Is Nothing Then Threading.Thread.Sleep(60000)
        Loop

        Using run As New ServiceRun(0.05)
            Dim config As mCommon.ConfigSettings = mCommon.get_Config("Calritro Email Import")
            config.StartingTime = window(0)
            config.FinishingTime = window(1)
            mCommon.set_Config("Calritro Email Import", config)
            run.AddProfile("s2window", "http://127.0.0.1:9/calritroservices/wsMain.asmx", "D1")
            run.Start("en_US.UTF-8")

            Dim log As String = run.WaitForLog("s2window", " run : ", 100)
            Assert.Contains("Schedule run : ", log)
            Assert.DoesNotContain("Imediate run : ", log)
        End Using
    End Sub
End Class

''' <summary>
''' One run of the service against the back end stand-in, with three profiles: D1 with 2 messages
''' waiting (and an Amazon one that must stay), D2 with none, D3 with the Amazon import on (setting
''' 1040 True). After the first run the stand-in is stopped, and the next run must fail.
''' </summary>
Public Class ImportRunFixture
    Implements IDisposable

    ''' <summary>
    ''' The service asks wsMain for setting 1040 at the address of its config file, which the
    ''' tests' App.config replaces.
    ''' </summary>
    Public ReadOnly Backend As New BackendFixture(8099)
    Public ReadOnly Files As New Dictionary(Of String, Integer)
    Public ReadOnly Run As New ServiceRun(0.05)
    Public ReadOnly FirstLog As New Dictionary(Of String, String)
    Public ReadOnly FirstStatus As New Dictionary(Of String, String)
    Public ReadOnly LastRunTime As String
    Public ReadOnly DownLog As String
    Public ReadOnly DownStatus As String

    Public Sub New()
        Backend.AddMessages("D1", "inbox", 2)
        Backend.AddMessages("D1", "amazon-inbox", 1)
        Backend.AddMessages("D3", "inbox", 1)
        Backend.AddMessages("D3", "amazon-inbox", 1)
        Run.AddProfile("s2plain", Backend.WsMainUrl, "D1")
        Run.AddProfile("s2none", Backend.WsMainUrl, "D2")
        Run.AddProfile("s2amazon", Backend.WsMainUrl, "D3")
        Run.Start()
        ' The first run falls due when the minute turns; the profiles start 5 seconds apart.
        For Each profile As String In {"s2plain", "s2none", "s2amazon"}
            FirstLog(profile) = Run.WaitForLog(profile, "Calritro Email import started on (Immediate)", 100)
            FirstStatus(profile) = ServiceRun.WaitForValue(profile, "Status", "Completed", 20)
            FirstLog(profile) = Run.Log(profile)
        Next
        LastRunTime = ServiceRun.WaitForValue("s2plain", "LastRunTime", "")
        For Each box As String In {"D1/inbox", "D1/processed", "D1/amazon-inbox", "D3/inbox", "D3/amazon-processed"}
            Files(box) = Backend.FileCount(box.Split("/"c)(0), box.Split("/"c)(1))
        Next

        Backend.Dispose()
        DownLog = Run.WaitForLog("s2plain", "Calritro Email import started on (Immediate)", 100, 2)
        DownStatus = ServiceRun.WaitForValue("s2plain", "Status", "Not Completed", 20)
        DownLog = Run.Log("s2plain")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run.Dispose()
    End Sub
End Class

''' <summary>
''' The import run on the timer, and the Amazon choice that the start stores.
''' </summary>
<Collection("Registry settings")>
Public Class ImportRunTests
    Implements IClassFixture(Of ImportRunFixture)

    Private ReadOnly result As ImportRunFixture

    Public Sub New(ByVal fixture As ImportRunFixture)
        result = fixture
    End Sub

    <Fact>
    Public Sub Run_ImportsTheWaitingMessages_AndCompletes()
        Assert.Equal("Completed", result.FirstStatus("s2plain"))
        Assert.True(IsDate(result.LastRunTime), "LastRunTime: " & result.LastRunTime)
        Assert.Contains("Email imported list : " & vbNewLine & "2" & vbNewLine, result.FirstLog("s2plain"))
        Assert.Equal(0, result.Files("D1/inbox"))
        Assert.Equal(2, result.Files("D1/processed"))
    End Sub

    <Fact>
    Public Sub Run_WithNoneWaiting_LogsNoEmails()
        Assert.Equal("Completed", result.FirstStatus("s2none"))
        Assert.Contains("No Email's to import", result.FirstLog("s2none"))
    End Sub

    <Fact>
    Public Sub Run_WithTheBackEndDown_EndsNotCompleted_WithTheError()
        Assert.Equal("Not Completed", result.DownStatus)
        Dim lastRun As String = result.DownLog.Substring(result.DownLog.LastIndexOf("(Immediate)"))
        Assert.DoesNotContain("Email imported list", lastRun)
        Assert.True(lastRun.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries).Length > 1, "No error logged: " & lastRun)
    End Sub

    <Fact>
    Public Sub AmazonOn_IsStoredAtStart_AndTheRunImportsTheAmazonInbox()
        Assert.Equal("True", ServiceRun.WaitForValue("s2amazon", "bAmazonEnabled", "True"))
        Assert.Contains("Email imported list : " & vbNewLine & "1" & vbNewLine, result.FirstLog("s2amazon"))
        Assert.Equal(1, result.Files("D3/amazon-processed"))
        Assert.Equal(1, result.Files("D3/inbox"))
    End Sub

    <Fact>
    Public Sub AmazonOff_TheRunImportsThePlainInbox()
        Assert.Equal("False", ServiceRun.WaitForValue("s2plain", "bAmazonEnabled", "False"))
        Assert.Equal(1, result.Files("D1/amazon-inbox"))
    End Sub
End Class
