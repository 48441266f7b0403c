' Runs the back end server as a child process for a test class and checks the import's error path
' against it. BackendFixture picks a free loopback port and writes users.txt (admin on D1, D2 and
' D3, with EmployeeIDs 7, 8 and 9) and settings.txt (setting 1040 True for D3) into a scratch
' folder. It then starts the exe and waits until the server prints that it is listening. Tests put
' message files into a dealer's box with AddMessages and check what remains with FileCount, and
' Dispose kills the process and deletes the folder.
Imports System.Diagnostics
Imports System.IO
Imports System.ServiceModel
Imports Xunit

''' <summary>
''' Starts the back end stand-in (stubs/CalritroBackend) on a free loopback port with a scratch data
''' folder, for the tests of one class; stops it and removes the folder afterwards.
''' </summary>
Public Class BackendFixture
    Implements IDisposable

    Public Const Password As String = "c2VjcmV0"   ' mCommon.EncodePassword("secret")
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "calritro-backend-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly WsMainUrl As String
    Private ReadOnly backend As Process

    Public Sub New()
        Me.New(0)
    End Sub

    ''' <summary>
    ''' Port 0 takes a free one; the tests' App.config names 8099.
    ''' </summary>
    Friend Sub New(ByVal port As Integer)
        Dim exe As String = StandInPath()
        Directory.CreateDirectory(DataFolder)
        File.WriteAllLines(Path.Combine(DataFolder, "users.txt"), {"D1,admin," & Password & ",7", "D2,admin," & Password & ",8", "D3,admin," & Password & ",9"})
        File.WriteAllLines(Path.Combine(DataFolder, "settings.txt"), {"D3,1040,True"})

        ' Binding port 0 lets the system choose a free port, which is read back and then released
        ' for the child process; a nonzero port is kept as given.
        Dim probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, port)
        probe.Start()
        port = CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port
        probe.Stop()
        WsMainUrl = "http://127.0.0.1:" & port & "/calritroservices/wsMain.asmx"

        ' The data folder is quoted because the temp path may hold spaces.
        Dim arguments As String = port & " """ & DataFolder & """"
        Dim info As New ProcessStartInfo()
        ' The type Mono.Runtime exists only under Mono, where the exe is run through the mono host
        ' rather than directly.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            info.FileName = "mono"
            info.Arguments = """" & exe & """ " & arguments
        Else
            info.FileName = exe
            info.Arguments = arguments
        End If
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim listening As New Threading.ManualResetEvent(False)
        backend = New Process() With {.StartInfo = info}
        ' Main prints a line containing "listening" just after the listener starts, so that line
        ' marks when requests can be sent.
        AddHandler backend.OutputDataReceived, Sub(sender, e)
                                                   If e.Data IsNot Nothing AndAlso e.Data.Contains("listening") Then listening.Set()
                                               End Sub
        Try
            backend.Start()
            backend.BeginOutputReadLine()
            If Not listening.WaitOne(30000) Then Throw New TimeoutException("The back end stand-in did not start: " & exe)
        Catch
            ' A constructor that throws leaves no fixture for xUnit to dispose, so the process and
            ' folder are cleaned up here before rethrowing.
            Dispose()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' CalritroBackend.exe beside the tests, or in stubs/CalritroBackend/bin of the checkout.
    ''' </summary>
    Private Shared Function StandInPath() As String
        Dim folder As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        If File.Exists(Path.Combine(folder.FullName, "CalritroBackend.exe")) Then Return Path.Combine(folder.FullName, "CalritroBackend.exe")
        ' Otherwise each ancestor folder is tried in turn, Debug before Release, for the built
        ' exe.
        Do While folder IsNot Nothing
            For Each configuration As String In {"Debug", "Release"}
                Dim candidate As String = Path.Combine(folder.FullName, "stubs", "CalritroBackend", "bin", configuration, "net48", "CalritroBackend.exe")
                If File.Exists(candidate) Then Return candidate
            Next
            folder = folder.Parent
        Loop
        Throw New FileNotFoundException("Build the stand-in first: dotnet build stubs/CalritroBackend")
    End Function

    ''' <summary>
    ''' Puts count messages in a folder of the dealer (inbox, amazon-inbox) and returns that folder.
    ''' </summary>
    Public Function AddMessages(ByVal dealer As String, ByVal box As String, ByVal count As Integer) As String
        Dim folder As String = Path.Combine(DataFolder, dealer, box)
        Directory.CreateDirectory(folder)
        ' Files are named message1.eml to messageN.eml, so a second call on the same box
        ' overwrites files rather than adding to them.
        For i As Integer = 1 To count
            File.WriteAllText(Path.Combine(folder, "message" & i & ".eml"), "Subject: test " & i & vbCrLf & vbCrLf & "body" & vbCrLf)
        Next
        Return folder
    End Function

    Public Function FileCount(ByVal dealer As String, ByVal box As String) As Integer
        Dim folder As String = Path.Combine(DataFolder, dealer, box)
        If Not Directory.Exists(folder) Then Return 0
        Return Directory.GetFiles(folder).Length
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' Failures are swallowed so that the folder is still removed.
            If Not backend.HasExited Then backend.Kill()
            backend.WaitForExit(10000)
        Catch
        End Try
        Try
            Directory.Delete(DataFolder, True)
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' The import's error path through the service's own classes against the back end stand-in; the
''' run itself is in ServiceTests.
''' </summary>
Public Class BackendTests
    Implements IClassFixture(Of BackendFixture)

    Private ReadOnly backend As BackendFixture

    Public Sub New(ByVal fixture As BackendFixture)
        backend = fixture
    End Sub

    <Fact>
    Public Sub NewEmailProcesser_RefusedCredentials_AnswersErrorAndMovesNothing()
        backend.AddMessages("D2", "inbox", 1)
        ' The password differs from the one users.txt holds for D2, so the login is refused.
        Dim api As New EmailReaderService.Calritro.APP.Services.ExternalUtilityApiService(backend.WsMainUrl, "D2", "admin", "d3Jvbmc=")

        Dim result = api.NewEmailProcesser(0)
        Assert.True(result.IsError)
        Assert.False(String.IsNullOrEmpty(result.ErrorMessage))
        Assert.Equal(0, result.ActualRecordsCount)
        ' The message is still in the inbox, not moved to processed.
        Assert.Equal(1, backend.FileCount("D2", "inbox"))
    End Sub
End Class
