Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports EmailReaderController
Imports Xunit

''' <summary>
''' Drives the controller's real forms in this process, on the test's thread (run under Xvfb). Their
''' Friend controls are read by reflection. Message boxes and dialogs are modal and block the click
''' that opens them, so a timer on the same thread, which ticks inside their modal loop, answers them.
''' </summary>
Friend Module FormDriver

    ''' <summary>
    ''' A form's control or component by its field name (WithEvents fields are properties).
    ''' </summary>
    Public Function Member(Of T)(ByVal owner As Object, ByVal name As String) As T
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim prop As PropertyInfo = owner.GetType().GetProperty(name, flags)
        If prop IsNot Nothing Then Return CType(prop.GetValue(owner), T)
        Dim field As FieldInfo = owner.GetType().GetField(name, flags)
        If field Is Nothing Then Throw New MissingMemberException(owner.GetType().Name, name)
        Return CType(field.GetValue(owner), T)
    End Function

    ''' <summary>
    ''' The text of a message box (Mono keeps it in a field of its MessageBoxForm), else the form's text.
    ''' </summary>
    Public Function MessageText(ByVal box As Form) As String
        Dim field As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If field Is Nothing Then Return box.Text
        Return CStr(field.GetValue(box))
    End Function

    ''' <summary>
    ''' Runs act; each modal form that opens meanwhile is handed once to answer. Returns the texts of
    ''' those forms (message boxes: their message), in order.
    ''' </summary>
    Public Function Answering(ByVal act As Action, ByVal answer As Action(Of Form)) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Using tick As New Timer() With {.Interval = 100}
            AddHandler tick.Tick, Sub()
                                      For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f)).ToList()
                                          seen.Add(box)
                                          texts.Add(MessageText(box))
                                          Try
                                              answer(box)
                                          Catch ex As Exception
                                              ' The box is closed all the same, so that act returns.
                                              failure = ex
                                              box.DialogResult = DialogResult.Cancel
                                          End Try
                                      Next
                                  End Sub
            tick.Start()
            act()
        End Using
        Application.DoEvents()
        If failure IsNot Nothing Then Throw New InvalidOperationException("Answering " & String.Join(", ", texts) & " failed.", failure)
        Return texts
    End Function

    ''' <summary>
    ''' Clicks the button, answering Yes (or OK) to every message box; returns their messages.
    ''' </summary>
    Public Function ClickAnsweringYes(ByVal button As Button) As List(Of String)
        Return Answering(Sub() button.PerformClick(), Sub(box) box.DialogResult = DialogResult.Yes)
    End Function

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

End Module

''' <summary>
''' The Settings window (frmSettings, reached from frmAuthorise). The settings go
''' through mCommon.set_Config/get_Config, HKLM under MONO_REGISTRY_PATH; run with MONO_IOMAP=all, as
''' the form builds the log's path with backslashes.
''' </summary>
<Collection("Registry settings")>
Public Class SettingsFormTests
    Implements IDisposable

    Private Const SettingsName As String = "Calritro Email Import"
    Private ReadOnly logFolder As String = Path.Combine(Path.GetTempPath(), "calritro-settings-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly profile As String = "set" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly logFile As String
    Private form As frmSettings

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(logFolder, profile))
        logFile = Path.Combine(logFolder, profile, "CalritroEmailImportLog.txt")
        Dim config As New mCommon.ConfigSettings
        config.StartingTime = #7:30:00 AM#
        config.FinishingTime = #6:45:00 PM#
        config.Interval = 15
        config.LogPath = logFolder
        config.WriteToLog = True
        mCommon.set_Config(SettingsName, config)
        ' What frmAuthorise leaves after a sign-in.
        cSession.cProfileName = profile
        cSession.ServerPath = "http://127.0.0.1:8099/calritroservices/wsMain.asmx"
        cSession.DealerCode = "D1"
        cSession.UserName = "admin"
        cSession.Password = "c2VjcmV0"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is frmSettings OrElse TypeOf f Is frmViewLog).ToList()
            open.Dispose()
        Next
        If form IsNot Nothing Then form.Dispose()
        Directory.Delete(logFolder, True)
    End Sub

    Private Sub OpenSettings()
        form = New frmSettings()
        Assert.Empty(Answering(Sub() form.Show(), Sub(box) box.DialogResult = DialogResult.OK))
        Application.DoEvents()
    End Sub

    Private Function Ctl(Of T)(ByVal name As String) As T
        Return Member(Of T)(form, name)
    End Function

    ''' <summary>
    ''' Puts the text in the interval box and moves the focus to Save, as a click there does.
    ''' </summary>
    Private Function LeaveInterval(ByVal text As String) As List(Of String)
        Dim interval As TextBox = Ctl(Of TextBox)("txtInterval")
        interval.Focus()
        Application.DoEvents()
        interval.Text = text
        Return Answering(Sub() Ctl(Of Button)("btnSave").Focus(), Sub(box) box.DialogResult = DialogResult.OK)
    End Function

    ''' <summary>
    ''' The folder's node in the dialog's tree, reached as a hand does: My Computer, the disk, then each
    ''' folder down to it, each opened on the way.
    ''' </summary>
    Private Shared Function OpenTreeTo(ByVal tree As TreeView, ByVal folder As String) As TreeNode
        Dim realPath As Func(Of TreeNode, String) = Function(n) CStr(n.GetType().GetProperty("RealPath").GetValue(n))
        Dim leads As Func(Of TreeNode, Boolean) = Function(n) realPath(n) = "MyComputer://" OrElse realPath(n) = "/" OrElse folder = realPath(n) OrElse folder.StartsWith(realPath(n) & "/")
        Dim nodes As TreeNodeCollection = tree.Nodes(0).Nodes
        Do
            Dim node As TreeNode = nodes.Cast(Of TreeNode)().First(leads)
            If realPath(node) = folder Then Return node
            node.Expand()
            nodes = node.Nodes
        Loop
    End Function

    <Fact>
    Public Sub Settings_ShowsTheSaved_SavesForGetConfig_AndRefusesABadInterval()
        OpenSettings()
        Assert.Equal(New TimeSpan(7, 30, 0), Ctl(Of DateTimePicker)("dtpStartingTime").Value.TimeOfDay)
        Assert.Equal(New TimeSpan(18, 45, 0), Ctl(Of DateTimePicker)("dtpFinishingTime").Value.TimeOfDay)
        Assert.Equal("15", Ctl(Of TextBox)("txtInterval").Text)
        Assert.Equal(logFolder, Ctl(Of TextBox)("txtLogFilePath").Text)
        Assert.True(Ctl(Of CheckBox)("chkWriteToLog").Checked)

        Ctl(Of TextBox)("txtInterval").Text = "20"
        Ctl(Of CheckBox)("chkWriteToLog").Checked = False
        Assert.Equal({"Settings Saved"}, ClickAnsweringYes(Ctl(Of Button)("btnSave")))
        Dim saved As mCommon.ConfigSettings = mCommon.get_Config(SettingsName)
        Assert.Equal(20.0, saved.Interval)
        Assert.False(saved.WriteToLog)
        Assert.Equal(New TimeSpan(7, 30, 0), saved.StartingTime.TimeOfDay)
        Assert.Equal(New TimeSpan(18, 45, 0), saved.FinishingTime.TimeOfDay)
        Assert.Equal(logFolder, saved.LogPath)
        Assert.Equal(cSession.ServerPath, saved.LocalServiceAddress)

        Assert.Equal({"Please enter numbers only."}, LeaveInterval("abc"))
        Assert.Equal("", Ctl(Of TextBox)("txtInterval").Text)
        Assert.Equal({"Cannot enter negutive numbers."}, LeaveInterval("-5"))
        Assert.Same(Ctl(Of TextBox)("txtInterval"), form.ActiveControl)
        Assert.Equal(20.0, mCommon.get_Config(SettingsName).Interval)
        Ctl(Of TextBox)("txtInterval").Text = "20"
    End Sub

    <Fact>
    Public Sub ViewLog_ShowsTheProfilesLog()
        File.WriteAllText(logFile, "Profile : " & profile & " - started" & vbLf & "Email imported list : " & vbLf & "3" & vbLf)
        OpenSettings()

        Assert.Empty(ClickAnsweringYes(Ctl(Of Button)("btnViewLog")))

        Dim viewer As frmViewLog = OpenForm(Of frmViewLog)()
        Assert.NotNull(viewer)
        Dim view As RichTextBox = Member(Of RichTextBox)(viewer, "rtbView")
        Assert.Equal(File.ReadAllText(logFile), view.Text)
        Assert.True(view.ReadOnly)
    End Sub

    <Fact>
    Public Sub ClearLog_EmptiesTheProfilesLog()
        File.WriteAllText(logFile, "Profile : " & profile & " - started" & vbLf)
        OpenSettings()

        Assert.Equal({"Do you want to clear the log file.", "Log file successfully cleared."}, ClickAnsweringYes(Ctl(Of Button)("btnClearLog")))

        Assert.True(File.Exists(logFile))
        Assert.Equal(0L, New FileInfo(logFile).Length)
    End Sub

    <Fact>
    Public Sub Browse_PutsTheChosenFolderInTheBox()
        Dim chosen As String = Path.Combine(logFolder, "chosen")
        Directory.CreateDirectory(chosen)
        OpenSettings()
        Dim dialog As FolderBrowserDialog = Ctl(Of FolderBrowserDialog)("FolderBrowserDialog1")

        ' In the dialog (Mono's is a managed form) the folder is picked in its tree, then OK.
        Answering(Sub() Ctl(Of Button)("btnBrowse").PerformClick(),
                  Sub(box)
                      Dim tree As TreeView = Member(Of TreeView)(dialog, "folderBrowserTreeView")
                      tree.SelectedNode = OpenTreeTo(tree, chosen)
                      Member(Of Button)(dialog, "okButton").PerformClick()
                  End Sub)

        Assert.Equal(chosen, Ctl(Of TextBox)("txtLogFilePath").Text)
    End Sub

End Class
