' Runs a tray-icon controller for a Windows service. Main either opens only the authorise form
' (when the first argument is 1) or builds the notify icon and its context menu and starts a
' one-second timer. Each tick refreshes the ServiceController and reads an IsRunning flag from the
' local-machine registry, then picks the tray icon and which menu items are enabled or visible.
' The menu handlers start, stop, pause or continue the service, or open the settings forms.
' GetServiceStatus addresses menu items by position, so it depends on the order in which
' CreateMenu adds them.
Imports System.ServiceProcess
Imports System.Threading
Imports System.Timers
Imports System.Threading.Tasks
Imports System.Security.Principal
Imports Microsoft.Win32

Public Module modMain

    ''' <summary>
    ''' Tray icon for the controller. Its Icon is replaced on every tick through SetTrayIcon, and it
    ''' is disposed in ExitController.
    ''' </summary>
    Dim mobNotifyIcon As NotifyIcon
    Dim WithEvents mobContextMenu As ContextMenu
    ''' <summary>
    ''' Declared WithEvents so the Handles clause on mobTimer_Elapsed attaches to whatever Timer
    ''' SetUpTimer assigns here.
    ''' </summary>
    Dim WithEvents mobTimer As System.Timers.Timer
    ''' <summary>
    ''' Created once in Main and shared by every handler. Its Status is a cached snapshot that
    ''' changes only when Refresh is called.
    ''' </summary>
    Dim mobServiceController As ServiceController
    ''' <summary>
    ''' Serves as the startup icon. While the service is in a pending state it is also the blink
    ''' frame, toggling between Paused1 and Paused3 each tick.
    ''' </summary>
    Dim msLastICon As String = "Paused1.ico"
    ''' <summary>
    ''' Next frame of the downloading animation. GetServiceStatus shows it and then advances it 1 →
    ''' 2 → 3 → 1.
    ''' </summary>
    Dim msDownloading As String = "Downloading1.ico"
    ''' <summary>
    ''' Set only on the authorise-only launch path in Main; nothing in this module reads it.
    ''' </summary>
    Public mbDerect As Boolean = False

    Public Sub main()

        Try
            Dim oArgs() As String
            Dim sIPAddress As String

            mobServiceController = New ServiceController("Calritro Email Import")
            ''Get Command Line arguments 
            oArgs = Environment.GetCommandLineArgs

            ' Resolved once here so the background login below gets the same value for both of its
            ' address arguments.
            sIPAddress = mCommon.GetLocalIPAddress(mCommon.GetMachineName)
            ' Started without being awaited, so Main goes on to build the tray while the call runs
            ' on a pool thread. An exception thrown inside it never reaches the Catch below.
            Task.Factory.StartNew(
                Sub()
                    mCommon.oWS.EmployeeLogin("", mCommon.EncodePassword(""), 0, 2, mCommon.GetMACAddress(), sIPAddress, sIPAddress, -1, False, cSession.DealerCode)
                End Sub)

            ''Call Authorise/Setup if parameter given 
            If oArgs.Length > 1 Then
                ' With Option Strict off, the string argument is compared numerically. An argument
                ' that is not a number fails the conversion and ends up in the Catch.
                If oArgs(1) = 1 Then
                    Dim oAuthorise As New frmAuthorise
                    oAuthorise.StartPosition = FormStartPosition.CenterScreen
                    oAuthorise.Show()
                    mbDerect = True
                    ' Runs a message loop with no main form, so the process stays alive after the
                    ' authorise form closes. No tray, timer or menu is created on this path.
                    Application.Run()
                    Exit Sub
                End If
            End If

            mobNotifyIcon = New NotifyIcon
            ' Kept hidden until the menu, the timer and the first icon are in place.
            mobNotifyIcon.Visible = False

            mobContextMenu = New ContextMenu
            ' Must run before the first tick, since GetServiceStatus indexes into the items
            ' CreateMenu adds.
            CreateMenu()
            mobNotifyIcon.ContextMenu = mobContextMenu
            mobNotifyIcon.Text = "Calritro Email Import Service"

            SetUpTimer()

            mobNotifyIcon.Icon = New Icon(msLastICon) ' Under Mono the tray window takes its clicks on the thread that first gives it an icon.
            mobNotifyIcon.Visible = True

            ' When another copy is already running, the message loop is skipped and Main returns.
            If Not isProcessRunning() Then
                Application.Run()
            End If
        Catch ex As Exception
            ' End terminates the process at once.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            End
        End Try

    End Sub

    ''' <summary>
    ''' Counts processes named after this assembly against one. The current process is included when
    ''' its executable name matches the assembly name, so a count above one means another copy
    ''' exists.
    ''' </summary>
    Private Function isProcessRunning() As Boolean

        Dim oproc As Process() = Process.GetProcessesByName(My.Application.Info.AssemblyName)
        If oproc.Count > 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub SetUpTimer()

        Try
            ' Elapsed is marshalled through a hidden control whose handle (read below) is made on
            ' this thread, so GetServiceStatus runs on the thread that owns the menu and icon.
            ' mobTimer_Elapsed drops a failing tick's exception, so it reaches no error dialog and
            ' later ticks go on.
            mobTimer = New System.Timers.Timer()
            ' A bare control used only as the SynchronizingObject; it is never shown or parented.
            Dim oSync As New Control
            oSync.Visible = False
            Dim hSync As IntPtr = oSync.Handle
            With mobTimer
                .SynchronizingObject = oSync
                .AutoReset = True
                ' The one-second period drives both status polling and the speed of both icon
                ' animations.
                .Interval = 1000
                .Start()
            End With
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub CreateMenu()

        Try
            ' This order fixes the indices GetServiceStatus uses: 0 Stop, 1 Pause, 2 Continue, 3
            ' Start, 4 separator, 5 Profile Settings, 6 Settings, 7 Exit. Inserting an item shifts
            ' all later ones.
            mobContextMenu.MenuItems.Add(New MenuItem("Stop", New System.EventHandler(AddressOf StopService)))
            mobContextMenu.MenuItems.Add(New MenuItem("Pause", New System.EventHandler(AddressOf PauseService)))
            mobContextMenu.MenuItems.Add(New MenuItem("Continue", New System.EventHandler(AddressOf ContinueService)))
            mobContextMenu.MenuItems.Add(New MenuItem("Start", New System.EventHandler(AddressOf StartService)))
            mobContextMenu.MenuItems.Add("-")
            mobContextMenu.MenuItems.Add(New MenuItem("Profile Settings", New System.EventHandler(AddressOf ProfileSetting)))
            mobContextMenu.MenuItems.Add(New MenuItem("Settings", New System.EventHandler(AddressOf Setting)))
            mobContextMenu.MenuItems.Add(New MenuItem("Exit", New System.EventHandler(AddressOf ExitController)))
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every timer tick. A Running status together with an IsRunning value of Y is treated
    ''' as a download in progress. Otherwise the icon and menu follow the service status.
    ''' </summary>
    Private Sub GetServiceStatus()

        Try

            ' Without Refresh, the Status and CanPauseAndContinue reads below would return the
            ' values cached at the previous tick.
            mobServiceController.Refresh()

            Dim sProcessing As String
            Dim sError As String = ""
            ''Check running status
            If mobServiceController.Status = ServiceControllerStatus.Running Then

                sProcessing = RegValue(RegistryHive.LocalMachine, "SOFTWARE\Selraro\Email Import\", "IsRunning", sError)

                ' In Visual Basic a Nothing string compares equal to "", so a missing registry
                ' value falls through here just like an empty one.
                If sProcessing <> "" Then

                    ' Equals is case-sensitive, so only an upper-case Y counts as a download.
                    If sProcessing.Equals("Y") Then

                        ' Shows the current frame first and then advances it, so successive ticks
                        ' display 1, 2, 3, 1 and so on.
                        SetTrayIcon(msDownloading)
                        If msDownloading.Equals("Downloading1.ico") Then
                            msDownloading = "Downloading2.ico"
                        ElseIf msDownloading.Equals("Downloading2.ico") Then


                            msDownloading = "Downloading3.ico"

                        ElseIf msDownloading.Equals("Downloading3.ico") Then

                            msDownloading = "Downloading1.ico"

                        End If

                        ''Disable all functions
                        mobContextMenu.MenuItems(0).Enabled = False
                        mobContextMenu.MenuItems(1).Enabled = False
                        mobContextMenu.MenuItems(2).Enabled = False
                        mobContextMenu.MenuItems(3).Enabled = False
                        ' Index 5 is Profile Settings; Settings and Exit stay usable during a
                        ' download.
                        mobContextMenu.MenuItems(5).Enabled = False
                        mobContextMenu.MenuItems(1).Visible = False
                        mobContextMenu.MenuItems(2).Visible = False


                        ' Returning here skips the CanPauseAndContinue block, so Pause and
                        ' Continue stay hidden until a tick finds no download.
                        Return
                    End If
                End If
            End If

            ''Enable Setting
            mobContextMenu.MenuItems(5).Enabled = True

            ' Status is still the snapshot from the Refresh at the top, so the registry check and
            ' this Select work from the same reading.
            Select Case mobServiceController.Status
                Case ServiceControllerStatus.Paused
                    SetTrayIcon("Paused1.ico")

                    mobContextMenu.MenuItems(0).Enabled = False
                    mobContextMenu.MenuItems(1).Enabled = False
                    mobContextMenu.MenuItems(2).Enabled = True
                    mobContextMenu.MenuItems(3).Enabled = False

                Case ServiceControllerStatus.Running
                    SetTrayIcon("Running.ico")

                    mobContextMenu.MenuItems(0).Enabled = True
                    mobContextMenu.MenuItems(1).Enabled = True
                    mobContextMenu.MenuItems(2).Enabled = False
                    mobContextMenu.MenuItems(3).Enabled = False

                Case ServiceControllerStatus.Stopped
                    SetTrayIcon("Stopped.ico")
                    mobContextMenu.MenuItems(0).Enabled = False
                    mobContextMenu.MenuItems(1).Enabled = False
                    mobContextMenu.MenuItems(2).Enabled = False
                    mobContextMenu.MenuItems(3).Enabled = True

                ' Pending states show msLastICon and then flip it, so the icon blinks between
                ' Paused1 and Paused3 once per second. All four service commands stay disabled
                ' until the transition ends.
                Case ServiceControllerStatus.ContinuePending, ServiceControllerStatus.StartPending, ServiceControllerStatus.StopPending, ServiceControllerStatus.PausePending

                    SetTrayIcon(msLastICon)
                    mobContextMenu.MenuItems(0).Enabled = False
                    mobContextMenu.MenuItems(1).Enabled = False
                    mobContextMenu.MenuItems(2).Enabled = False
                    mobContextMenu.MenuItems(3).Enabled = False

                    If msLastICon.Equals("Paused1.ico") Then
                        msLastICon = "Paused3.ico"
                    Else
                        msLastICon = "Paused1.ico"
                    End If

            End Select

            ' Visibility is reset every tick because the download branch hides items 1 and 2
            ' regardless of what the service supports.
            If Not mobServiceController.CanPauseAndContinue Then
                mobContextMenu.MenuItems(1).Visible = False
                mobContextMenu.MenuItems(2).Visible = False
            Else
                mobContextMenu.MenuItems(1).Visible = True
                mobContextMenu.MenuItems(2).Visible = True
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Assigns the new icon before disposing the old one, so the tray never holds a disposed Icon.
    ''' The file name resolves against the current directory, not App_Path.
    ''' </summary>
    Private Sub SetTrayIcon(ByVal sFile As String)
        Dim oOld As Icon = mobNotifyIcon.Icon
        mobNotifyIcon.Icon = New Icon(sFile)
        If oOld IsNot Nothing Then oOld.Dispose()
    End Sub

    ''' <summary>
    ''' Refreshes first because Status is cached. Stop only sends the request, so the message can
    ''' appear while later ticks still show StopPending.
    ''' </summary>
    Private Sub StopService(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            mobServiceController.Refresh()
            If mobServiceController.Status = ServiceControllerStatus.Running Then
                If mobServiceController.CanStop Then
                    mobServiceController.Stop()
                    MessageBox.Show("Service stopped successfully.")
                End If
            End If
        Catch ex As Exception
            MsgBox("Unable to stop service." & vbNewLine & "Please stop service manually", MsgBoxStyle.Information, "Calritro Prepay Connection Import")
        End Try
    End Sub

    ''' <summary>
    ''' Reads Status without a Refresh, relying on the snapshot taken by the most recent timer tick.
    ''' </summary>
    Private Sub PauseService(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            If mobServiceController.Status <> ServiceControllerStatus.Paused Then
                If mobServiceController.CanPauseAndContinue Then
                    mobServiceController.Pause()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same cached-status check as PauseService; Continue is sent only from Paused.
    ''' </summary>
    Private Sub ContinueService(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            If mobServiceController.Status = ServiceControllerStatus.Paused Then
                If mobServiceController.CanPauseAndContinue Then
                    mobServiceController.Continue()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Like StopService, it refreshes before checking and reports success once the start request is
    ''' sent, before the service reaches Running.
    ''' </summary>
    Private Sub StartService(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            mobServiceController.Refresh()
            If mobServiceController.Status = ServiceControllerStatus.Stopped Then
                mobServiceController.Start()
                MessageBox.Show("Service started successfully.")
            End If
        Catch ex As Exception
            MsgBox("Unable to start service." & vbNewLine & "Please start service manually", MsgBoxStyle.Information, "Calritro Prepay Connection Import")
        End Try
    End Sub

    ''' <summary>
    ''' Opens a new non-modal authorise form on each click, so repeated clicks can open several
    ''' copies.
    ''' </summary>
    Private Sub Setting(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim oAuthorise As New frmAuthorise
            oAuthorise.StartPosition = FormStartPosition.CenterScreen
            oAuthorise.Show()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub ProfileSetting(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim oSetting As New frmProfiles
            oSetting.StartPosition = FormStartPosition.CenterScreen
            oSetting.Show()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Stops the timer before disposing the icon, so no later tick calls SetTrayIcon on a disposed
    ''' NotifyIcon. Hiding first removes the icon from the tray, and Application.Exit ends the loop
    ''' started in Main.
    ''' </summary>
    Private Sub ExitController(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            mobTimer.Stop()
            mobTimer.Dispose()
            mobNotifyIcon.Visible = False
            mobNotifyIcon.Dispose()
            mobServiceController.Dispose()
            Application.Exit()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Public entry points that reuse the menu handlers with no sender. Those handlers already
    ''' catch their own failures and show a message; anything else is dropped here.
    ''' </summary>
    Public Sub StarService()

        Try
            StartService(Nothing, Nothing)
        Catch ex As Exception
        End Try

    End Sub

    Public Sub StopService()

        Try
            StopService(Nothing, Nothing)
        Catch ex As Exception
        End Try

    End Sub

    Public Sub mobTimer_Elapsed(ByVal sender As Object, ByVal e As ElapsedEventArgs) Handles mobTimer.Elapsed

        Try
            GetServiceStatus()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' This function will read a string value from the registry and return it to the user
    ''' </summary>
    ''' <param name="Hive">The registry root key hive</param>
    ''' <param name="Key">The full path to the key we want to read</param>
    ''' <param name="ValueName">The name of the value we want to read from the key</param>
    ''' <param name="ErrInfo">Optional parameter used to provide error info to the caller should any exceptions be thrown</param>
    ''' <returns>A string containing the response from the registry if it is unable to find the value it will just return an empty string</returns>
    Public Function RegValue(ByVal Hive As RegistryHive, ByVal Key As String, ByVal ValueName As String, Optional ByRef ErrInfo As String = "") As String
        ' Maps the enum to the matching predefined root. A hive not listed leaves RegKeyHive
        ' Nothing, so OpenSubKey then throws inside the Try and the message lands in ErrInfo.
        Dim objRegistryKey As RegistryKey
        Dim RegKeyHive As RegistryKey
        Dim sReturnString As String

        Select Case Hive
            Case RegistryHive.ClassesRoot
                RegKeyHive = Registry.ClassesRoot
            Case RegistryHive.CurrentConfig
                RegKeyHive = Registry.CurrentConfig
            Case RegistryHive.CurrentUser
                RegKeyHive = Registry.CurrentUser
            Case RegistryHive.DynData
                RegKeyHive = Registry.DynData
            Case RegistryHive.LocalMachine
                RegKeyHive = Registry.LocalMachine
            Case RegistryHive.PerformanceData
                RegKeyHive = Registry.PerformanceData
            Case RegistryHive.Users
                RegKeyHive = Registry.Users
        End Select
        Try
            objRegistryKey = RegKeyHive.OpenSubKey(Key)
            'This value could be empty and RegistryKey will happily return nothing to us
            If Not objRegistryKey Is Nothing Then
                ' GetValue returns Object, which is converted to String with Option Strict off. A
                ' value name that does not exist comes back as Nothing.
                sReturnString = objRegistryKey.GetValue(ValueName)
            End If
        Catch ex As Exception
            'Return the error to the calling function if required
            ErrInfo = ex.Message
        Finally
            ' Runs after both success and failure. When the caller passes ErrInfo empty, it comes
            ' back empty only if a non-empty value was read.
            If ErrInfo = "" And sReturnString = "" Then
                ErrInfo = "No value found for requested registry key"
            End If
            ' Closing in Finally releases the key whether or not GetValue threw.
            If objRegistryKey IsNot Nothing Then objRegistryKey.Close()
        End Try
        Return sReturnString
    End Function

    ''' <summary>
    ''' Writes a value to the specified key in the registry root
    ''' </summary>
    ''' <param name="ParentKeyHive">The parent key hive, could be HKLM or HKCU</param>
    ''' <param name="SubKeyName">The full path to the key to which you want to write</param>
    ''' <param name="ValueName">The name of the value you want to set.  If it does not exist it will be created for you</param>
    ''' <param name="Value">The value that will be set, their type will determine the target data type on the registry</param>
    ''' <returns>Boolean</returns>
    Public Function WriteToRegistry(ByVal ParentKeyHive As RegistryHive, ByVal SubKeyName As String, ByVal ValueName As String, ByVal Value As Object) As Boolean
        Dim oHive As RegistryKey
        Dim oSubKey As RegistryKey
        Dim BoolReturnValue As Boolean
        Try
            ' Uses the same hive mapping as RegValue. An unlisted hive leaves oHive Nothing, so
            ' the next call throws and the function returns False.
            Select Case ParentKeyHive
                Case RegistryHive.ClassesRoot
                    oHive = Registry.ClassesRoot
                Case RegistryHive.CurrentConfig
                    oHive = Registry.CurrentConfig
                Case RegistryHive.CurrentUser
                    oHive = Registry.CurrentUser
                Case RegistryHive.DynData
                    oHive = Registry.DynData
                Case RegistryHive.LocalMachine
                    oHive = Registry.LocalMachine
                Case RegistryHive.PerformanceData
                    oHive = Registry.PerformanceData
                Case RegistryHive.Users
                    oHive = Registry.Users
            End Select
            'Try to open our subkey first
            oSubKey = oHive.OpenSubKey(SubKeyName, True)
            'If the proposed registry key does not exist then create it!
            If oSubKey Is Nothing Then
                ' CreateSubKey creates any missing parent keys along the path and returns the new
                ' key opened for writing.
                oSubKey = oHive.CreateSubKey(SubKeyName)
            End If
            'set the value 
            oSubKey.SetValue(ValueName, Value)
            ' Reached only after SetValue succeeds. SetValue picks the registry kind from the .NET
            ' type of Value, so an Integer becomes a DWORD and a String a plain string.
            BoolReturnValue = True
        Catch ex As Exception
            BoolReturnValue = False
        Finally
            ' When both the open and the create fail, oSubKey is Nothing and there is nothing to
            ' close.
            If oSubKey IsNot Nothing Then oSubKey.Close()
        End Try

        Return BoolReturnValue
    End Function

    Public Function App_Path() As String
        ' The directory the application was loaded from, independent of the current directory that
        ' the icon file names resolve against.
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

End Module
