' Runs a Windows service that imports email for each active profile stored as a subkey under an
' HKLM registry key, through an external utility service, on a timer. OnStart collects the active
' profile names and calls ServiceStart for each one, which checks the profile's settings and loads
' the shared schedule (time window, interval, log options) into fields. On each timer tick,
' timerPolling_Tick decides between a scheduled run inside the daily window and an interval-based
' immediate run outside it, then starts DealerwiseOperations on a task for each profile whose
' registry Status is not "Executing". EmailImport does the work and writes the final Status back,
' so the registry Status value is the per-profile lock between ticks, while the schedule fields
' are shared by all profiles.
Imports EmailReaderService.ws
Imports System.ServiceProcess
Imports System.Net.Mail
Imports System.IO
Imports System.IO.Path
Imports System.Threading
Namespace Global.EmailReaderService
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class svrEmailReaderWinService
    Inherits System.ServiceProcess.ServiceBase
    ''' <summary>
    ''' Its values are passed as system setting IDs to CheckSystemSettingEnabled.
    ''' </summary>
    Public Enum SystemSettingList
        AmazonEnabled = 1040 '       Amazon Enabled
    End Enum
#Region " Component Designer generated code "
    Private components As System.ComponentModel.IContainer
    Private mUserName As String
    Private mPassword As String
    Private VsiteID As Integer

    ''' <summary>
    ''' Holds the server path of the last profile ServiceStart accepted, because each call
    ''' overwrites it; EmailImport reads its own values from the registry instead.
    ''' </summary>
    Private strServerPath As String
    Private strDealerCode As String
    ''' <summary>
    ''' True makes a tick do nothing; the tick sets it False when a run is due and back to True once
    ''' the runs are launched.
    ''' </summary>
    Private mbInitialTimer As Boolean = True
    Private miTimeOut As Integer
    ''' <summary>
    ''' Keeps ticks from overlapping: a tick does nothing while an earlier one is still launching
    ''' profile tasks.
    ''' </summary>
    Private mbPosting As Boolean = False
    ''' <summary>
    ''' The start and finish of the daily scheduled window; only their hour and minute are compared.
    ''' </summary>
    Private mStartingTime As DateTime
    Private mFinishingTime As DateTime
    ''' <summary>
    ''' Date of the last scheduled run; a later calendar day makes a scheduled run due again inside
    ''' the window.
    ''' </summary>
    Private mLastDate As DateTime
    ''' <summary>
    ''' True while today's scheduled run is still pending; DealerwiseOperations clears it after a
    ''' scheduled run.
    ''' </summary>
    Private mShaduler As Boolean
    Private mWriteToLog As Boolean
    ''' <summary>
    ''' Run interval in minutes, from the same config value the timer period is built from; a value
    ''' of zero or less stops ticks from doing any work.
    ''' </summary>
    Private mInterval As Double
    ''' <summary>
    ''' Time of the last immediate run, kept to minutes, used to space immediate runs outside the
    ''' window.
    ''' </summary>
    Private mLastTime As Date
    ''' <summary>
    ''' Registry subkey names found by OnStart, or a single empty string when there are none.
    ''' </summary>
    Private sProfileName() As String = Nothing
    Public Class ProfilesList
        Dim m_ProfName As String
        Public Property ProfName() As String
            Get
                Return m_ProfName
            End Get
            Set(ByVal value As String)
                m_ProfName = value
            End Set
        End Property

        Dim m_RunningStatus As String
        Public Property RunningStatus() As String
            Get
                Return m_RunningStatus
            End Get
            Set(ByVal value As String)
                m_RunningStatus = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Snapshot of one profile that the tick found not currently executing.
    ''' </summary>
    Public Class FilteredProfilesList
        Dim m_ProfName As String
        Public Property ProfName() As String
            Get
                Return m_ProfName
            End Get
            Set(ByVal value As String)
                m_ProfName = value
            End Set
        End Property

        Dim m_Status As String
        Public Property Status() As String
            Get
                Return m_Status
            End Get
            Set(ByVal value As String)
                m_Status = value
            End Set
        End Property

        Dim m_LastRunTime As DateTime
        Public Property LastRunTime() As DateTime
            Get
                Return m_LastRunTime
            End Get
            Set(ByVal value As DateTime)
                m_LastRunTime = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Filled once in OnStart from each subkey's ProfileName value. The tick and EmailImport open
    ''' registry keys by these names, so each ProfileName is expected to match its subkey name.
    ''' </summary>
    Private ListAllActiveProfiles As New List(Of String)
    ''' <summary>
    ''' SOAP client used only by CheckSystemSettingEnabled.
    ''' </summary>
    Dim oWS As New ws.wsMainSoapClient
    Dim sImpotedRef As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'UserService overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' The main entry point for the process
    <MTAThread()> _
    <System.Diagnostics.DebuggerNonUserCode()> _
    Shared Sub Main()
        Dim ServicesToRun() As System.ServiceProcess.ServiceBase

        ' More than one NT Service may run within the same process. To add
        ' another service to this process, change the following line to
        ' create a second service object. For example,
        '
        '   ServicesToRun = New System.ServiceProcess.ServiceBase () {New Service1, New MySecondUserService}
        '
        ServicesToRun = New System.ServiceProcess.ServiceBase() {New svrEmailReaderWinService}

        ' Blocks until the service control manager stops every service in the array.
        System.ServiceProcess.ServiceBase.Run(ServicesToRun)
    End Sub

    'Required by the Component Designer
    Public WithEvents timerPolling As System.Timers.Timer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ServiceName = "Calritro Email Import Service"
    End Sub

#End Region
    ''' <summary>
    ''' Prepares one profile: sets the log path, resets its Status, checks its server path and
    ''' dealer code, stores its setting flag, and loads the shared schedule fields. A missing shared
    ''' config, server path or dealer code stops the whole service, including profiles started
    ''' earlier in OnStart's loop.
    ''' </summary>
    Public Sub ServiceStart(ByVal Profile_loopVariable As String)
        Dim strProfileName As String = ""
        Dim sStartStop As String = ""
        Dim bImmediateExecution As Boolean
        Dim strServerPath As String
        Dim strDealerCode As String
        Try
            Dim objRegKey As Microsoft.Win32.RegistryKey
            Dim objAppRegKey As Microsoft.Win32.RegistryKey
            Dim SettingImmediate As Boolean
            Dim bAmazonEnabled As Boolean
            Try
                mbPosting = False
                ' The prefix marks each log and event line with the profile; the empty profile
                ' gets no prefix.
                If Profile_loopVariable = "" Then
                    strProfileName = ""
                Else
                    strProfileName = "Profile : " & Profile_loopVariable & " - "
                End If
                mbPosting = False
                ' Without the "Calritro Email Import" config, the service stops, because it cannot
                ' import without settings.
                If mCommon.get_Config("Calritro Email Import").bFound Then
                    ' The configured log path is used only when it is non-blank and already
                    ' exists; otherwise mCommon.strLogFilePath keeps its earlier value.
                    If mCommon.get_Config("Calritro Email Import").LogPath.Trim() <> "" AndAlso Directory.Exists(mCommon.get_Config("Calritro Email Import").LogPath.Trim()) Then
                        mCommon.strLogFilePath = mCommon.get_Config("Calritro Email Import").LogPath
                        EventLog.Close()
                    Else
                        EventLog.WriteEntry(strProfileName + "Log file path not found in registry.writing to default path " & Now & vbNewLine)
                        SaveTextToFile(strProfileName + "Log file path not found in registry.writing to default path " & Now & vbNewLine, mCommon.strLogFilePath, Profile_loopVariable)
                    End If

                    ' CreateSubKey opens or creates the key writable. Resetting Status to "Not
                    ' Started" clears any "Executing" left by an earlier run, which would
                    ' otherwise make the tick skip this profile forever.
                    objRegKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & Profile_loopVariable)
                    objRegKey.SetValue("Status", "Not Started")

                    strServerPath = String.Empty
                    strDealerCode = String.Empty
                    ' Registry values are read only for a named profile. With the single empty
                    ' profile both stay empty, so the next check stops the service.
                    If strProfileName <> "" Then
                        objAppRegKey = getRegistryKeyData("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & Profile_loopVariable)
                        ' The local URL is used only when the ServerPath value is absent.
                        strServerPath = CStr(objAppRegKey.GetValue("ServerPath", "http://localhost/calritroservices/wsMain.asmx"))
                        strDealerCode = CStr(objAppRegKey.GetValue("DealerCode", ""))
                    End If

                    If String.IsNullOrEmpty(strServerPath) Then
                        EventLog.WriteEntry(strProfileName + "Server path not found in registry.Shuting down prepay connection import " & Now & vbNewLine)
                        SaveTextToFile(strProfileName + "Server path not found in registry.Shuting down prepay connection import " & Now & vbNewLine, mCommon.strLogFilePath, Profile_loopVariable)
                        Me.Stop()
                        Exit Sub
                    End If
                    If String.IsNullOrEmpty(strDealerCode) Then
                        EventLog.WriteEntry(strProfileName + "Dealer code not found in registry.Shuting down prepay connection import " & Now & vbNewLine)
                        SaveTextToFile(strProfileName + "Dealer code not found in registry.Shuting down prepay connection import " & Now & vbNewLine, mCommon.strLogFilePath, Profile_loopVariable)
                        Me.Stop()
                        Exit Sub
                    End If


                    ' The flag is written to the registry because EmailImport runs later on
                    ' another thread and reads it per profile from there.
                    bAmazonEnabled = CheckSystemSettingEnabled(SystemSettingList.AmazonEnabled, strDealerCode)
                    objRegKey.SetValue("bAmazonEnabled", bAmazonEnabled)

                    ' Every profile reads the same config entry, so these shared fields get the
                    ' same values whichever profile sets them last.
                    mStartingTime = mCommon.get_Config("Calritro Email Import").StartingTime
                    mFinishingTime = mCommon.get_Config("Calritro Email Import").FinishingTime
                    mInterval = mCommon.get_Config("Calritro Email Import").Interval
                    ' This keeps the time cut to whole minutes, on the date 1/1/0001. For example,
                    ' 14:37:52 becomes 14:37.
                    mLastTime = Now.ToShortTimeString
                    mUserName = mCommon.get_Config("Calritro Email Import").UserName
                    mPassword = mCommon.get_Config("Calritro Email Import").Password

                    Me.strServerPath = strServerPath
                    Me.strDealerCode = strDealerCode
                    ' Today's date together with mShaduler = True makes the first tick inside the
                    ' window do a scheduled run.
                    mLastDate = Today.Date
                    mShaduler = True
                    mWriteToLog = mCommon.get_Config("Calritro Email Import").WriteToLog
                    EventLog.WriteEntry(strProfileName + "Service Started at " & Now & vbNewLine)
                    If mWriteToLog Then
                        SaveTextToFile(strProfileName + "Email Import Service Started...... " & Now & vbNewLine, mCommon.strLogFilePath, Profile_loopVariable)
                    End If
                Else
                    EventLog.WriteEntry(strProfileName + "Setting are not found in registry can't import without settings " & Now & vbNewLine)
                    SaveTextToFile(strProfileName + "Setting are not found in registry can't import without settings " & Now & vbNewLine, mCommon.strLogFilePath, Profile_loopVariable)
                    Me.Stop()
                End If
            Catch ex As Exception
                EventLog.WriteEntry(ex.Message & Now & vbLf)
                SaveTextToFile(strProfileName + "An Error has Occured While Starting Up " & Now & vbNewLine, mCommon.strLogFilePath, Profile_loopVariable)
                SaveTextToFile(ex.Message + " " + Now & vbNewLine, mCommon.strLogFilePath, Profile_loopVariable)
            End Try
        Finally
            EventLog.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Opens a key read-only under HKLM. A 32-bit process on a 64-bit OS tries the 64-bit view
    ''' first and then the 32-bit view; other processes use the default view. It returns Nothing
    ''' when the key is in neither view. Writers in this class use
    ''' Registry.LocalMachine.CreateSubKey, which in a 32-bit process goes to the redirected 32-bit
    ''' view, so reads and writes may reach different views.
    ''' </summary>
    Public Function getRegistryKeyData(ByVal keyValue As String) As Microsoft.Win32.RegistryKey
        Dim objAppRegKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            If Environment.Is64BitOperatingSystem And Not Environment.Is64BitProcess Then
                Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry64)
                objAppRegKey = rKey.OpenSubKey(keyValue)
                If objAppRegKey Is Nothing Then
                    Dim rKey2 As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry32)
                    objAppRegKey = rKey2.OpenSubKey(keyValue)
                End If

            Else
                objAppRegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyValue)

            End If
            Return objAppRegKey
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' The timer is created and started before any profile is loaded. The interval converts minutes
    ''' to milliseconds, for example 5 gives 300000; a config interval of zero or less makes the
    ''' Timer.Interval setter throw.
    ''' </summary>
    Protected Overrides Sub OnStart(ByVal args() As String)
        timerPolling = New System.Timers.Timer
        timerPolling.Interval = mCommon.get_Config("Calritro Email Import").Interval * 1000 * 60
        timerPolling.Enabled = True
        timerPolling.Start()


        Dim objRegKeyReader As Microsoft.Win32.RegistryKey
        Dim ProfileName As String

        objRegKeyReader = getRegistryKeyData("Software\VB and VBA Program Settings\calritro\EmailReaderLogin")


        ' A missing key or a key with no subkeys leaves one empty profile name to process.
        If Not objRegKeyReader Is Nothing AndAlso objRegKeyReader.SubKeyCount > 0 Then
            sProfileName = objRegKeyReader.GetSubKeyNames
        Else
            sProfileName = New String() {""}
        End If

        For Each strSubkey As String In sProfileName
            Dim objRegKey As Microsoft.Win32.RegistryKey = getRegistryKeyData("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" + strSubkey)
            ' A profile with no ProfileStatus value counts as active, and the list stores its
            ' ProfileName value rather than the subkey name.
            If objRegKey IsNot Nothing AndAlso CStr(objRegKey.GetValue("ProfileStatus", "Active")) = "Active" Then
                ListAllActiveProfiles.Add(objRegKey.GetValue("ProfileName", ""))
            End If
        Next

        ' Profiles are started one after another on the service's start-up thread.
        For Each ProfileName In ListAllActiveProfiles
            ServiceStart(ProfileName)
        Next
    End Sub
    ''' <summary>
    ''' Logs a stop line for each active profile, then stops the timer; the catch stops the timer as
    ''' well, so the timer is stopped whether or not logging fails.
    ''' </summary>
    Protected Overrides Sub OnStop()
        Try

            Dim strProfileName As String = Nothing
            Dim strLogFullPath As String
            For Each strProfile As String In ListAllActiveProfiles

                strLogFullPath = mCommon.strLogFilePath + "\" + strProfile

                If strProfile = "" Then
                    strProfileName = ""
                Else
                    strProfileName = "Profile : " + strProfile + " - "
                End If

                EventLog.WriteEntry(strProfileName + vbLf + "Service stoped at " & Now & vbNewLine)

                If mWriteToLog Then
                    SaveTextToFile(strProfileName + "Email Import Service Stopped...... " & Now & vbNewLine, mCommon.strLogFilePath, strProfile)

                End If
            Next
            EventLog.Close()
            If timerPolling.Enabled = True Then
                timerPolling.Stop()

            End If
        Catch ex As Exception
            EventLog.Close()
            If timerPolling.Enabled = True Then
                timerPolling.Stop()

            End If
        End Try

    End Sub
    ''' <summary>
    ''' Marks the profile "Executing" and stamps LastRunTime before importing, so later ticks skip
    ''' it until EmailImport writes "Completed" or "Not Completed". An immediate run moves mLastTime
    ''' forward, and a scheduled run records today and clears the pending flag.
    ''' </summary>
    Public Sub DealerwiseOperations(ByVal bImmediately As Boolean, ByVal ExecuteProfile As String)

        Dim objRegKeyReader As Microsoft.Win32.RegistryKey
        objRegKeyReader = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & ExecuteProfile)
        objRegKeyReader.SetValue("LastRunTime", Date.Now())
        objRegKeyReader.SetValue("Status", "Executing")
        objRegKeyReader.Close()
        Dim strProfileName As String
        Dim strLogFullPath As String

        strProfileName = "Profile : " & ExecuteProfile & " - "
        strLogFullPath = mCommon.strLogFilePath + "\" + ExecuteProfile

        If bImmediately Then
            SaveTextToFile(strProfileName & "Imediate run : " & Now & Environment.NewLine, mCommon.strLogFilePath, ExecuteProfile)
            ' Nothing converts to DateTime.MinValue for the first argument.
            EmailImport(Nothing, True, ExecuteProfile)
            mLastTime = Now.ToShortTimeString
        Else
            SaveTextToFile(strProfileName & "Schedule run : " & Now & Environment.NewLine, mCommon.strLogFilePath, ExecuteProfile)
            EmailImport(mLastTime.AddMinutes(mInterval), False, ExecuteProfile)
            mLastDate = Today.Date
            mShaduler = False
        End If

    End Sub
    ''' <summary>
    ''' Runs on each timer period and decides whether a run is due and of which kind, then launches
    ''' one task per idle profile.
    ''' </summary>
    Private Sub timerPolling_Tick(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles timerPolling.Elapsed
        Dim bImmediatly As Boolean = False
        Dim strProfileName As String = ""
        Dim sStartStop As String = Nothing
        Dim strLogFullPath As String = ""
        Dim strProfile As String = ""
        Try
            ' Skips the tick while a previous tick is still launching or when the interval is not
            ' positive.
            If mbPosting = False AndAlso mInterval > 0 Then
                Dim objfilteredProfiles As FilteredProfilesList

                ' Compares only hours and minutes. For a window from 08:00 to 18:00, a tick at
                ' 14:37 is inside. Because both bounds must hold, a window whose start is later
                ' than its finish is never entered.
                If New TimeSpan(Now.Hour, Now.Minute, 0) >= New TimeSpan(mStartingTime.Hour, mStartingTime.Minute, 0) _
                    And New TimeSpan(Now.Hour, Now.Minute, 0) <= New TimeSpan(mFinishingTime.Hour, mFinishingTime.Minute, 0) Then
                    ' Inside the window a scheduled run happens only once per day: on a new date
                    ' since mLastDate, or while mShaduler is still set.
                    If Now.Subtract(mLastDate).Days > 0 Or mShaduler Then
                        mShaduler = True
                        bImmediatly = False
                        mbInitialTimer = False
                    End If
                Else
                    ' Outside the window this measures minutes since mLastTime, wrapped over
                    ' midnight. For example, last 23:50 and now 00:05 gives (5 - 1430 + 1440) Mod
                    ' 1440 = 15, which meets an interval of 10, so an immediate run is due.
                    If ((New TimeSpan(Now.Hour, Now.Minute, 0) - mLastTime.TimeOfDay).TotalMinutes + 1440) Mod 1440 >= mInterval Then
                        bImmediatly = True
                        mbInitialTimer = False
                    End If

                End If


                If Not mbInitialTimer Then
                    mbPosting = True
                    ' Writes a status into the shared config before the profile runs start.
                    Dim config As mCommon.ConfigSettings = mCommon.get_Config("Calritro Email Import")
                    config.Status = "Exporting..."
                    mCommon.set_Config("Calritro Email Import", config)

                    Dim ListOfActiveProfiles As List(Of FilteredProfilesList) = New List(Of FilteredProfilesList)

                    For Each strSubkey As String In ListAllActiveProfiles

                        strProfile = strSubkey
                        Dim tStatus As String
                        Dim objRegKey = getRegistryKeyData("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" + strSubkey)
                        tStatus = objRegKey.GetValue("Status", "")

                        ' A profile still "Executing" from an earlier tick is left out, so two
                        ' runs of the same profile do not overlap.
                        If tStatus <> "Executing" Then

                            ListOfActiveProfiles.Add(New FilteredProfilesList With {.ProfName = objRegKey.GetValue("ProfileName", ""),
                                                                        .Status = objRegKey.GetValue("Status", "")})
                        End If
                        objRegKey.Close()
                    Next

                    For Each oProfile As FilteredProfilesList In ListOfActiveProfiles

                        Dim sProfName = oProfile.ProfName
                        strProfile = sProfName
                        ' Each profile runs on its own task. sProfName is a new variable on each
                        ' pass, so each lambda keeps its own profile name. The 5-second sleep
                        ' spaces the launches, so three profiles keep this tick busy about 15
                        ' seconds.
                        Task.Factory.StartNew(Sub() DealerwiseOperations(bImmediatly, sProfName))
                        Thread.Sleep(5000)
                    Next

                    ' Reset as soon as the launches are done, not when the tasks finish; each
                    ' running profile is guarded by its "Executing" status instead.
                    mbPosting = False
                    mbInitialTimer = True
                End If
            End If
        Catch ex As System.Exception
            ' Marks whichever profile strProfile last named as "Not Completed", so it is not
            ' skipped as executing on later ticks.
            mbPosting = False
            EventLog.WriteEntry(strProfileName + "Export ended with error: " + ex.Message & vbNewLine)
            SaveTextToFile(strProfileName + "Export ended with error: " + ex.Message & vbNewLine, mCommon.strLogFilePath, strProfile)
            Dim objRegKeyReader As Microsoft.Win32.RegistryKey
            objRegKeyReader = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & strProfile)
            objRegKeyReader.SetValue("Status", "Not Completed")
            objRegKeyReader.Close()
        Catch ex As Exception
            EventLog.WriteEntry("Export ended with error: " + ex.Message & vbNewLine)
            SaveTextToFile("Export ended with error: " + ex.Message & vbNewLine, mCommon.strLogFilePath, strProfile)
            Dim objRegKeyReader As Microsoft.Win32.RegistryKey
            objRegKeyReader = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & strProfile)
            objRegKeyReader.SetValue("Status", "Not Completed")
        Finally
            EventLog.Close()
            ' Keeps the timer enabled after any outcome of the tick.
            timerPolling.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' Reads the profile's connection values from the registry on every run, so changed settings
    ''' apply on the next run without a restart. It then picks one of two processor calls on the
    ''' stored flag, logs the record count, and writes the final Status.
    ''' </summary>
    Private Sub EmailImport(ByVal NextImmediateTime As DateTime, ByVal isImmediate As Boolean, ByVal Profile As String)
        Dim strProfileName As String
        If Profile = "" Then
            strProfileName = ""
        Else
            strProfileName = "Profile : " + Profile + " - "
        End If

        Try
            Dim sImportDateTime As DateTime = Now
            Dim strDealerCode As String
            Dim newTradeMan As Calritro.APP.Services.ExternalUtilityApiService
            ' Declared as Object, so ActualRecordsCount is bound late, at run time.
            Dim optNewTrademan As Object
            Dim ImportedDoc As Integer
            Dim objRegKey As Microsoft.Win32.RegistryKey
            Dim UPassword As String
            Dim DbUserName As String
            Dim bAmazonEnabled As Boolean
            If isImmediate AndAlso mWriteToLog Then
                SaveTextToFile(strProfileName & "Calritro Email import started on (Immediate) --------------: " & Now & vbNewLine, mCommon.strLogFilePath, Profile)
            End If
            objRegKey = getRegistryKeyData("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & Profile)
            Dim serviceNameOrUrl As String = CStr(objRegKey.GetValue("ServerPath", "http://localhost/calritroservices/wsMain.asmx"))
            strDealerCode = CStr(objRegKey.GetValue("DealerCode", ""))
            DbUserName = CStr(objRegKey.GetValue("UserName", ""))
            UPassword = CStr(objRegKey.GetValue("Password", ""))
            ' SetValue stored the Boolean as the text "True" or "False", which Convert.ToBoolean
            ' reads back; a missing value defaults to "False".
            bAmazonEnabled = Convert.ToBoolean(objRegKey.GetValue("bAmazonEnabled", "False"))
            objRegKey.Close()
            newTradeMan = New Calritro.APP.Services.ExternalUtilityApiService(serviceNameOrUrl, strDealerCode, DbUserName, UPassword)
            If bAmazonEnabled Then
                optNewTrademan = newTradeMan.NewEmailProcesserAmazon()
            Else
                optNewTrademan = newTradeMan.NewEmailProcesser(0)
            End If
            ' An immediate run with records logs the count whether or not mWriteToLog is set. A
            ' scheduled run logs only when it found records and logging is on.
            If (isImmediate) Then
                If optNewTrademan.ActualRecordsCount = 0 Then
                    If mWriteToLog Then
                        SaveTextToFile(strProfileName & "No Email's to import : " & vbNewLine, mCommon.strLogFilePath, Profile)
                    End If
                Else
                    SaveTextToFile(strProfileName & "Email imported list : " & vbNewLine & optNewTrademan.ActualRecordsCount & vbNewLine, mCommon.strLogFilePath, Profile)
                    SaveTextToFile(strProfileName & "Calritro Email import finished on (Immediate)-------------: " & Now & vbNewLine, mCommon.strLogFilePath, Profile)

                End If
            ElseIf Not optNewTrademan.ActualRecordsCount = 0 AndAlso mWriteToLog Then
                SaveTextToFile(strProfileName & "Calritro Email import started on --------------: " & sImportDateTime & vbNewLine, mCommon.strLogFilePath, Profile)
                SaveTextToFile(strProfileName & "Email imported list : " & vbNewLine & optNewTrademan.ActualRecordsCount & vbNewLine, mCommon.strLogFilePath, Profile)
                SaveTextToFile(strProfileName & "Calritro Email import finished on -------------: " & Now & vbNewLine, mCommon.strLogFilePath, Profile)
            End If
            Dim objRegKeyReader As Microsoft.Win32.RegistryKey
            ' "Completed" lets the next tick pick the profile up again.
            objRegKeyReader = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & Profile)
            objRegKeyReader.SetValue("LastRunTime", Date.Now())
            objRegKeyReader.SetValue("Status", "Completed")
            objRegKeyReader.Close()

        Catch ex As Exception
            ' "Not Completed" is also not "Executing", so a failed profile is retried on the next
            ' due tick. An exception thrown by this log call leaves the status unchanged.
            SaveTextToFile(strProfileName & ex.Message & vbNewLine, mCommon.strLogFilePath, Profile)
            Dim objRegKeyReader As Microsoft.Win32.RegistryKey
            objRegKeyReader = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & Profile)
            objRegKeyReader.SetValue("Status", "Not Completed")
            objRegKeyReader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Asks the web service for one setting of a dealer and reads the Value column of the first
    ''' row. An empty table gives False, and so does any exception, including a web service failure
    ''' or a value that cannot convert to Boolean.
    ''' </summary>
    Public Function CheckSystemSettingEnabled(ByVal sysSettingID As Integer, ByVal DealrCode As String) As Boolean
        Try

            Dim isenabled As Boolean = False
            Dim ds As DataSet = oWS.SystemSettingList(sysSettingID, DealrCode)
            If Not ds.Tables(0) Is Nothing Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ' Appending "" turns a DBNull value into text before the implicit Boolean
                    ' conversion.
                    isenabled = ds.Tables(0).Rows(0)("Value") & ""
                End If
            End If
            Return isenabled
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Appends text to a fixed log file name in a per-profile folder, creating the folder if
    ''' needed. Errors are rethrown after the writer is closed, so the function never returns False;
    ''' callers see failure only as an exception.
    ''' </summary>
    Private Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, ByVal ProfileName As String) As Boolean
        Dim bAns As Boolean = False
        Dim objReader As StreamWriter = Nothing
        Try
            ' An empty or Nothing log path falls back to the root of C:. For example, profile "A"
            ' logs to C:\A\CalritroEmailImportLog.txt, while path D:\Logs gives
            ' D:\Logs\A\CalritroEmailImportLog.txt.
            If String.IsNullOrEmpty(FullPath + "".Trim()) Then
                If ProfileName <> "" Then
                    FullPath = "C:\" + ProfileName
                Else
                    FullPath = "C:"
                End If
            Else
                FullPath = FullPath + "\" + ProfileName
            End If
            ' CreateDirectory does nothing when the folder already exists, so it is safe to call
            ' before every write.
            Directory.CreateDirectory(FullPath)

            ' True opens the file in append mode, creating it on first use.
            objReader = New StreamWriter(FullPath + "\CalritroEmailImportLog.txt", True)
            objReader.Write(strData)
            objReader.Close()
            bAns = True

        Catch Ex As Exception
            If Not objReader Is Nothing Then
                objReader.Close()
            End If
            Throw Ex
        End Try
        Return bAns
    End Function
End Class
End Namespace
