Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Windows.Forms
Imports EmailReaderController
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' The tray controller's Profile Settings (frmProfiles, the real form in this process). Each test
''' writes two profiles of its own under HKLM, so run the tests with MONO_REGISTRY_PATH set to a
''' scratch folder, under Xvfb (xvfb-run). The confirmations that the form asks are answered Yes
''' through FormDriver.
''' </summary>
<Collection("Registry settings")>
Public Class ProfileSettingsTests
    Implements IDisposable

    Private Const ProfilesKey As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\"
    Private Const FirstUrl As String = "http://127.0.0.1:8088/calritroservices/wsMain.asmx"
    Private Const SecondUrl As String = "http://localhost:8089/calritroservices/wsMain.asmx"

    Private ReadOnly first As String = "ctla" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly second As String = "ctlb" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private form As frmProfiles

    Public Sub New()
        AddProfile(first, FirstUrl, "D1", "Active")
        AddProfile(second, SecondUrl, "D2", "Inactive")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        Registry.LocalMachine.DeleteSubKeyTree(ProfilesKey & first, False)
        Registry.LocalMachine.DeleteSubKeyTree(ProfilesKey & second, False)
    End Sub

    Private Shared Sub AddProfile(ByVal name As String, ByVal url As String, ByVal dealer As String, ByVal status As String)
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(ProfilesKey & name)
            key.SetValue("ProfileName", name)
            key.SetValue("ServerPath", url)
            key.SetValue("DealerCode", dealer)
            key.SetValue("ProfileStatus", status)
            key.SetValue("LastRunTime", DateTime.Now.ToString())
        End Using
    End Sub

    Private Shared Function StoredStatus(ByVal name As String) As String
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(ProfilesKey & name)
            Return CStr(key.GetValue("ProfileStatus"))
        End Using
    End Function

    ''' <summary>
    ''' Opens Profile Settings as the tray menu does, on the test's thread.
    ''' </summary>
    Private Sub OpenProfiles()
        form = New frmProfiles()
        form.Show()
        Application.DoEvents()
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Function Row(ByVal name As String) As DataGridViewRow
        Return Find(Of DataGridView)("dgvProfiles").Rows.Cast(Of DataGridViewRow)().SingleOrDefault(Function(r) CStr(r.Cells("ProfileName").Value) = name)
    End Function

    Private Sub SelectRow(ByVal name As String)
        Find(Of DataGridView)("dgvProfiles").CurrentCell = Row(name).Cells("ProfileName")
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ProfileSettings_ListsTheProfiles_AndTheSelectedRowFillsThePanel()
        OpenProfiles()

        Assert.Equal({FirstUrl, "D1", "Active"}, {"ServerPath", "DealerCode", "RunningStatus"}.Select(Function(c) CStr(Row(first).Cells(c).Value)))
        Assert.Equal({SecondUrl, "D2", "Inactive"}, {"ServerPath", "DealerCode", "RunningStatus"}.Select(Function(c) CStr(Row(second).Cells(c).Value)))

        SelectRow(second)
        Assert.Equal({second, SecondUrl, "D2", "Activate"}, {"lblProfName", "lblServiceUrl", "lblDealerCode", "btnActivate"}.Select(Function(c) Find(Of Control)(c).Text))
        SelectRow(first)
        Assert.Equal({first, FirstUrl, "D1", "Deactivate"}, {"lblProfName", "lblServiceUrl", "lblDealerCode", "btnActivate"}.Select(Function(c) Find(Of Control)(c).Text))
    End Sub

    <Fact>
    Public Sub DeactivateAndActivate_FlipTheStatus_InRegistryAndGrid()
        OpenProfiles()

        SelectRow(first)
        Assert.Equal({"Do you want to deactivate this profile?", "Profile deactivated successfully, Please restart the service to apply changes"}, FormDriver.ClickAnsweringYes(Find(Of Button)("btnActivate")))
        Assert.Equal("Inactive", StoredStatus(first))
        Assert.Equal("Inactive", CStr(Row(first).Cells("RunningStatus").Value))

        SelectRow(first)
        Assert.Equal("Activate", Find(Of Button)("btnActivate").Text)
        Assert.Equal({"Do you want to activate this profile?", "Profile activated successfully, Please restart the service to apply changes"}, FormDriver.ClickAnsweringYes(Find(Of Button)("btnActivate")))
        Assert.Equal("Active", StoredStatus(first))
        Assert.Equal("Active", CStr(Row(first).Cells("RunningStatus").Value))
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheKeyAndTheRow()
        OpenProfiles()

        SelectRow(second)
        Assert.Equal({"Do you want to delete this profile?", "Profile deleted successfully, Please restart the service to apply changes"}, FormDriver.ClickAnsweringYes(Find(Of Button)("btnDelete")))
        Assert.Null(Registry.LocalMachine.OpenSubKey(ProfilesKey & second))
        Assert.Null(Row(second))
        Assert.NotNull(Row(first))
    End Sub
End Class

''' <summary>
''' The tray itself. EmailReaderController.exe runs as a process from a copy of its
''' files, from their folder as its start command does, on the tests' display with Debian's trayer as
''' the system tray; xdotool finds the tray and clicks. The controller ends at once when another one is
''' running, so these tests run one at a time (and with no other controller on the display).
''' </summary>
<Collection("Registry settings")>
Public Class TrayTests

    <Fact>
    Public Sub TrayStart_ShowsTheIconAndItsMenu_AndLogsInAtTheBackEnd()
        ' The menu as modMain builds it: GetServiceStatus addresses the items by these positions.
        Dim modMainType As Type = GetType(modMain)
        Dim menu As New ContextMenu()
        modMainType.GetProperty("mobContextMenu", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, menu)
        modMainType.GetMethod("CreateMenu", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
        Assert.Equal({"Stop", "Pause", "Continue", "Start", "-", "Profile Settings", "Settings", "Exit"}, menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))

        Using tray As New TrayRun(withBackEnd:=True)
            Assert.True(tray.LoginArrived.WaitOne(TimeSpan.FromSeconds(30)), "The start-up EmployeeLogin did not reach the back end.")
            Assert.True(tray.WaitForIcon(True), "No icon in the tray.")
            Assert.True(tray.OpenMenu(), "No menu on a right click.")
            Assert.False(tray.Controller.HasExited)
        End Using
    End Sub

    <Fact>
    Public Sub Exit_RemovesTheIconAndEndsTheProgram_WhichStaysUpWithoutABackEnd()
        Using tray As New TrayRun(withBackEnd:=False)
            Assert.True(tray.WaitForIcon(True), "No icon in the tray.")
            ' The start-up login has failed by now (nothing listens at its address).
            Thread.Sleep(3000)
            Assert.False(tray.Controller.HasExited)

            Assert.True(tray.OpenMenu(), "No menu on a right click.")
            tray.ClickLastMenuItem()
            Assert.True(tray.Controller.WaitForExit(15000), "The controller did not end.")
            Assert.True(tray.WaitForIcon(False), "The icon stayed in the tray.")
        End Using
    End Sub
End Class

''' <summary>
''' A system tray (trayer) and the controller started from a scratch copy of its files, whose
''' wsMainSoap endpoint points at a loopback port: with a listener there that notes the EmployeeLogin
''' call, or with nothing there.
''' </summary>
Friend Class TrayRun
    Implements IDisposable

    Private Shared ReadOnly Patience As TimeSpan = TimeSpan.FromSeconds(20)

    Public ReadOnly LoginArrived As New ManualResetEvent(False)
    Public ReadOnly Controller As Process
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "calritro-tray-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly trayer As Process
    Private ReadOnly listener As HttpListener

    Public Sub New(ByVal withBackEnd As Boolean)
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()

        Directory.CreateDirectory(folder)
        Dim source As String = AppDomain.CurrentDomain.BaseDirectory
        For Each file As String In Directory.GetFiles(source).Where(Function(f) {".exe", ".dll", ".ico", ".config"}.Contains(Path.GetExtension(f).ToLowerInvariant()))
            IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)))
        Next
        Dim config As String = Path.Combine(folder, "EmailReaderController.exe.config")
        IO.File.WriteAllText(config, Regex.Replace(IO.File.ReadAllText(config), "address=""[^""]*wsMain\.asmx""", "address=""http://127.0.0.1:" & port & "/calritroservices/wsMain.asmx"""))

        Try
            If withBackEnd Then
                listener = New HttpListener()
                listener.Prefixes.Add("http://127.0.0.1:" & port & "/calritroservices/")
                listener.Start()
                listener.BeginGetContext(AddressOf Answer, Nothing)
            End If

            trayer = Process.Start(New ProcessStartInfo("trayer", "--edge top --align right --widthtype request --height 24 --transparent false") With {.UseShellExecute = False})
            If Not WaitUntil(Function() PanelGeometry() IsNot Nothing) Then Throw New TimeoutException("trayer shows no panel; is DISPLAY set?")

            Dim start As New ProcessStartInfo("mono", "EmailReaderController.exe") With {.UseShellExecute = False, .WorkingDirectory = folder}
            start.EnvironmentVariables("MONO_IOMAP") = "all"
            Controller = Process.Start(start)
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    Private Sub Answer(ByVal result As IAsyncResult)
        Try
            Dim context As HttpListenerContext = listener.EndGetContext(result)
            Using reader As New StreamReader(context.Request.InputStream)
                If reader.ReadToEnd().Contains("EmployeeLogin") Then LoginArrived.Set()
            End Using
            context.Response.StatusCode = 500
            context.Response.Close()
            listener.BeginGetContext(AddressOf Answer, Nothing)
        Catch ex As Exception
            ' The listener was stopped.
        End Try
    End Sub

    Private Shared Function WaitUntil(ByVal condition As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do
            If condition() Then Return True
            Thread.Sleep(200)
        Loop While watch.Elapsed < Patience
        Return False
    End Function

    Private Shared Function XDoTool(ByVal arguments As String) As String
        Dim info As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using run As Process = Process.Start(info)
            Dim output As String = run.StandardOutput.ReadToEnd()
            run.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>
    ''' X, Y, WIDTH and HEIGHT of the first visible window whose name matches, or Nothing.
    ''' </summary>
    Private Shared Function Geometry(ByVal namePattern As String) As Dictionary(Of String, Integer)
        Dim id As String = XDoTool("search --onlyvisible --name """ & namePattern & """").Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault()
        If id Is Nothing Then Return Nothing
        Dim values As New Dictionary(Of String, Integer)
        For Each line As String In XDoTool("getwindowgeometry --shell " & id).Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts() As String = line.Split("="c)
            If parts.Length = 2 AndAlso parts(0) <> "WINDOW" Then values(parts(0)) = CInt(parts(1))
        Next
        Return values
    End Function

    Private Shared Function PanelGeometry() As Dictionary(Of String, Integer)
        Return Geometry("^panel$")
    End Function

    ''' <summary>
    ''' The tray panel grows by an icon's width when the controller's icon docks in it.
    ''' </summary>
    Public Function WaitForIcon(ByVal present As Boolean) As Boolean
        Return WaitUntil(Function()
                             Dim panel As Dictionary(Of String, Integer) = PanelGeometry()
                             Return panel IsNot Nothing AndAlso (panel("WIDTH") >= 20) = present
                         End Function)
    End Function

    Private Shared Sub Click(ByVal x As Integer, ByVal y As Integer, ByVal button As Integer)
        ' The pointer moves there first, then clicks, as a hand does: Mono's menus act on the item under a moved pointer.
        XDoTool("mousemove " & x - 5 & " " & y - 5)
        Thread.Sleep(300)
        XDoTool("mousemove " & x & " " & y)
        Thread.Sleep(300)
        XDoTool("click " & button)
    End Sub

    Public Function OpenMenu() As Boolean
        Dim panel As Dictionary(Of String, Integer) = PanelGeometry()
        Click(panel("X") + panel("WIDTH") - 12, panel("Y") + panel("HEIGHT") \ 2, 3)
        Return WaitUntil(Function() Geometry("^Menu PopUp$") IsNot Nothing)
    End Function

    ''' <summary>
    ''' Clicks the open menu's last item, Exit.
    ''' </summary>
    Public Sub ClickLastMenuItem()
        Dim menu As Dictionary(Of String, Integer) = Geometry("^Menu PopUp$")
        Click(menu("X") + menu("WIDTH") \ 2, menu("Y") + menu("HEIGHT") - 10, 1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each run As Process In {Controller, trayer}
            If run IsNot Nothing Then
                If Not run.HasExited Then run.Kill()
                run.WaitForExit(5000)
                run.Dispose()
            End If
        Next
        If listener IsNot Nothing Then listener.Close()
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
    End Sub
End Class
