' A stand-in for the Windows service control manager's ServiceController, the client side only.
' Under Mono on Linux, System.ServiceProcess.ServiceController throws NotImplementedException, so the
' controller builds against this assembly instead. It drives the service through Debian's mono-service:
'   Start     runs "mono-service -l:<lock file> -d:<exe folder> <exe>"; mono-service writes the pid
'             into the lock file, <temp folder>/<service name, spaces as _>.lock.
'   Stop      sends SIGTERM to that pid (mono-service then runs OnStop).
'   Pause     sends SIGUSR1, Continue SIGUSR2, as mono-service takes them.
'   Status    is Running while that pid lives and takes SIGTERM (which mono-service sets up once OnStart
'             has returned), StartPending before, Stopped when there is no living pid, StopPending
'             after Stop until the pid has gone, Paused after Pause until Continue.
' Where the installed service's exe lies is its ImagePath value under
' HKLM\SYSTEM\CurrentControlSet\Services\<name>, where Windows keeps it too. Mono keeps HKLM in files of
' its own, under $MONO_REGISTRY_PATH when that is set.
' Only the members that the controller calls are here.

Namespace System.ServiceProcess

    Public Enum ServiceControllerStatus
        Stopped = 1
        StartPending = 2
        StopPending = 3
        Running = 4
        ContinuePending = 5
        PausePending = 6
        Paused = 7
    End Enum

    Public Class ServiceController
        Implements IDisposable

        Private Const ServicesKey As String = "SYSTEM\CurrentControlSet\Services\"

        ' How long after Start the service may take to write a living pid into the lock file before it
        ' counts as having failed to start (Stopped).
        Private Shared ReadOnly StartTimeout As TimeSpan = TimeSpan.FromSeconds(15)

        Private ReadOnly msName As String
        Private ReadOnly msLockFile As String

        ' What this controller last asked for: StartPending, StopPending, or 0 for nothing pending.
        Private mePending As ServiceControllerStatus
        Private mdStartRequested As DateTime
        Private miStoppingPid As Integer
        Private mbPaused As Boolean

        ' Status is read once and then kept until Refresh, as the real ServiceController does.
        Private meStatus As ServiceControllerStatus
        Private mbStatusRead As Boolean

        Public Sub New(ByVal name As String)
            If String.IsNullOrEmpty(name) Then Throw New ArgumentException("A service name is needed.", "name")
            msName = name
            msLockFile = Path.Combine(Path.GetTempPath(), name.Replace(" "c, "_"c) & ".lock")
        End Sub

        Public ReadOnly Property Status As ServiceControllerStatus
            Get
                If Not mbStatusRead Then
                    meStatus = ReadStatus()
                    mbStatusRead = True
                End If
                Return meStatus
            End Get
        End Property

        Public Sub Refresh()
            mbStatusRead = False
        End Sub

        Public ReadOnly Property CanStop As Boolean
            Get
                Return Status = ServiceControllerStatus.Running OrElse Status = ServiceControllerStatus.Paused
            End Get
        End Property

        ' The service (svrEmailReaderWinService) leaves ServiceBase.CanPauseAndContinue at its default,
        ' False, so it accepts neither Pause nor Continue. mono-service offers no way to ask a running
        ' service, so the answer is that constant.
        Public ReadOnly Property CanPauseAndContinue As Boolean
            Get
                Return False
            End Get
        End Property

        Public Sub Start()
            Dim sExe As String = InstalledExe()
            If ProcessLives(ReadPid()) Then
                Throw New InvalidOperationException("Cannot start service " & msName & ": an instance of it is already running.")
            End If
            ' mono-service removes its lock file when the service stops; one left by a service that ended
            ' otherwise holds a dead pid.
            If File.Exists(msLockFile) Then File.Delete(msLockFile)

            ' The mono-service script splits its arguments at spaces, so a folder with spaces in it is
            ' passed as the working directory and the exe by its bare name.
            Dim sFolder As String = Path.GetDirectoryName(sExe)
            Dim sDir As String = sFolder
            Dim sAssembly As String = sExe
            If sFolder.Contains(" ") Then
                sDir = "."
                sAssembly = Path.GetFileName(sExe)
            End If
            If sAssembly.Contains(" ") OrElse msLockFile.Contains(" ") Then
                Throw New InvalidOperationException("Cannot start service " & msName & ": mono-service takes no spaces in " & sAssembly & " or " & msLockFile & ".")
            End If

            ' The child inherits this process's environment (MONO_IOMAP, MONO_REGISTRY_PATH). The script
            ' puts the service in the background and returns at once.
            Dim oInfo As New Diagnostics.ProcessStartInfo("mono-service", "-l:" & msLockFile & " -d:" & sDir & " " & sAssembly)
            oInfo.UseShellExecute = False
            oInfo.WorkingDirectory = sFolder
            Try
                Using oLauncher As Diagnostics.Process = Diagnostics.Process.Start(oInfo)
                    oLauncher.WaitForExit()
                    If oLauncher.ExitCode <> 0 Then
                        Throw New InvalidOperationException("Cannot start service " & msName & ": mono-service exited with code " & oLauncher.ExitCode & ".")
                    End If
                End Using
            Catch ex As ComponentModel.Win32Exception
                Throw New InvalidOperationException("Cannot start service " & msName & ": mono-service could not be run.", ex)
            End Try

            mePending = ServiceControllerStatus.StartPending
            mdStartRequested = DateTime.UtcNow
            mbPaused = False
        End Sub

        Public Sub [Stop]()
            miStoppingPid = SendSignal("TERM")
            mePending = ServiceControllerStatus.StopPending
        End Sub

        Public Sub Pause()
            If Not CanPauseAndContinue Then Throw New InvalidOperationException("Cannot pause service " & msName & ": it does not accept Pause.")
            SendSignal("USR1")
            mbPaused = True
        End Sub

        Public Sub [Continue]()
            If Not CanPauseAndContinue Then Throw New InvalidOperationException("Cannot continue service " & msName & ": it does not accept Continue.")
            SendSignal("USR2")
            mbPaused = False
        End Sub

        ' The service goes on running: a controller holds nothing of it.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Function ReadStatus() As ServiceControllerStatus
            ' mono-service removes the lock file once OnStop has run, and the process ends a little later.
            If mePending = ServiceControllerStatus.StopPending Then
                If ProcessLives(miStoppingPid) Then Return ServiceControllerStatus.StopPending
                mePending = 0
            End If

            Dim iPid As Integer = ReadPid()
            If ProcessLives(iPid) Then
                mePending = 0
                ' mono-service writes the lock file before the service's OnStart runs, and takes
                ' SIGTERM only once OnStart has returned.
                If Not TakesSigTerm(iPid) Then Return ServiceControllerStatus.StartPending
                Return If(mbPaused, ServiceControllerStatus.Paused, ServiceControllerStatus.Running)
            End If

            ' Between Start and mono-service writing the lock file there is no pid yet. A pid that is
            ' already dead means the service came up and ended again.
            If mePending = ServiceControllerStatus.StartPending AndAlso iPid = 0 AndAlso
               DateTime.UtcNow - mdStartRequested < StartTimeout Then
                Return ServiceControllerStatus.StartPending
            End If
            mePending = 0
            mbPaused = False
            Return ServiceControllerStatus.Stopped
        End Function

        ' The exe named by the service's ImagePath, as Windows keeps it: a path, quoted when it holds
        ' spaces, perhaps followed by arguments (which mono-service has no place for).
        Private Function InstalledExe() As String
            Dim sImagePath As String = Nothing
            Using oKey As RegistryKey = Registry.LocalMachine.OpenSubKey(ServicesKey & msName)
                If oKey IsNot Nothing Then sImagePath = TryCast(oKey.GetValue("ImagePath"), String)
            End Using
            If String.IsNullOrWhiteSpace(sImagePath) Then
                Throw New InvalidOperationException("Service " & msName & " was not found: no ImagePath under HKLM\" & ServicesKey & msName & ".")
            End If

            sImagePath = sImagePath.Trim()
            If sImagePath.StartsWith("""") Then
                Dim iEnd As Integer = sImagePath.IndexOf(""""c, 1)
                sImagePath = If(iEnd > 0, sImagePath.Substring(1, iEnd - 1), sImagePath.Substring(1))
            End If
            Dim sExe As String = Path.GetFullPath(sImagePath)
            If Not File.Exists(sExe) Then
                Throw New InvalidOperationException("Cannot start service " & msName & ": its ImagePath " & sExe & " does not exist.")
            End If
            Return sExe
        End Function

        ' The pid that mono-service wrote into the lock file, or 0.
        Private Function ReadPid() As Integer
            Try
                Dim iPid As Integer
                If File.Exists(msLockFile) AndAlso Integer.TryParse(File.ReadAllText(msLockFile).Trim(), iPid) Then Return iPid
            Catch ex As IOException
            End Try
            Return 0
        End Function

        ' A process lives while /proc/<pid> exists and is not a zombie (one that has ended but that its
        ' parent has not yet collected).
        Private Shared Function ProcessLives(ByVal iPid As Integer) As Boolean
            If iPid <= 0 Then Return False
            Try
                ' /proc/<pid>/stat reads "pid (command) state ...", and the command may hold spaces.
                Dim sStat As String = File.ReadAllText("/proc/" & iPid & "/stat")
                Dim sState As String = sStat.Substring(sStat.LastIndexOf(")"c) + 1).Trim()
                Return sState.Length > 0 AndAlso sState(0) <> "Z"c AndAlso sState(0) <> "X"c
            Catch ex As IOException
                Return False
            Catch ex As UnauthorizedAccessException
                Return False
            End Try
        End Function

        ' Whether the process has a handler for SIGTERM: the SigCgt mask in /proc/<pid>/status, where
        ' bit n-1 stands for signal n.
        Private Shared Function TakesSigTerm(ByVal iPid As Integer) As Boolean
            Try
                For Each sLine As String In File.ReadAllLines("/proc/" & iPid & "/status")
                    If sLine.StartsWith("SigCgt:") Then
                        Dim iMask As ULong = ULong.Parse(sLine.Substring(7).Trim(), Globalization.NumberStyles.HexNumber)
                        Return (iMask And (1UL << 14)) <> 0UL
                    End If
                Next
            Catch ex As IOException
            Catch ex As UnauthorizedAccessException
            End Try
            Return False
        End Function

        ' Sends the signal to the running service and returns its pid. Until the service takes SIGTERM,
        ' a signal would end it without OnStop, so the service must be fully started.
        Private Function SendSignal(ByVal sSignal As String) As Integer
            Dim iPid As Integer = ReadPid()
            If Not ProcessLives(iPid) Then
                Throw New InvalidOperationException("Service " & msName & " is not running.")
            End If
            If Not TakesSigTerm(iPid) Then
                Throw New InvalidOperationException("Service " & msName & " is still starting.")
            End If
            Dim oInfo As New Diagnostics.ProcessStartInfo("kill", "-" & sSignal & " " & iPid)
            oInfo.UseShellExecute = False
            Using oKill As Diagnostics.Process = Diagnostics.Process.Start(oInfo)
                oKill.WaitForExit()
                If oKill.ExitCode <> 0 Then
                    Throw New InvalidOperationException("Could not send SIG" & sSignal & " to service " & msName & " (pid " & iPid & ").")
                End If
            End Using
            Return iPid
        End Function

    End Class

End Namespace
