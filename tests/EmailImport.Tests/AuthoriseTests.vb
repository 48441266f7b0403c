' Tests the Authorise form end to end against the back end server that BackendFixture runs. Each
' test gets a fresh instance, so the constructor creates and shows a new form. Dispose then closes
' that form, any settings or profile forms it opened, and the registry key of this instance's
' profile. Fill sets the form's text boxes by name, and Authorise clicks its button and returns
' the message texts that the assertions compare.
Imports System.Windows.Forms
Imports EmailReaderController
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' The Authorise/Setup form (frmAuthorise, the real form in this process), against the back end
''' stand-in that BackendFixture starts on a free port of its own with a scratch data folder (user
''' admin, password "secret", dealer D1). Profile keys go to HKLM under MONO_REGISTRY_PATH.
''' </summary>
<Collection("Registry settings")>
Public Class AuthoriseTests
    Implements IClassFixture(Of BackendFixture), IDisposable

    Private Const ProfilesKey As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\"
    Private ReadOnly backend As BackendFixture
    ''' <summary>
    ''' A fresh eight-character suffix for each instance keeps each test's profile key apart, so
    ''' Dispose deletes only its own key.
    ''' </summary>
    Private ReadOnly profile As String = "auth" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private form As frmAuthorise

    Public Sub New(ByVal fixture As BackendFixture)
        backend = fixture
        form = New frmAuthorise()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the matches first, because disposing a form removes it from
        ' Application.OpenForms while that collection is being enumerated.
        For Each open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is frmSettings OrElse TypeOf f Is frmProfiles).ToList()
            open.Dispose()
        Next
        form.Dispose()
        ' False tolerates a missing key, which the test with bad details never writes.
        Registry.LocalMachine.DeleteSubKeyTree(ProfilesKey & profile, False)
    End Sub

    Private Sub Fill(ByVal dealerCode As String, ByVal password As String)
        For Each field As KeyValuePair(Of String, String) In {
                New KeyValuePair(Of String, String)("txtProfileName", profile),
                New KeyValuePair(Of String, String)("txtServerPath", backend.WsMainUrl),
                New KeyValuePair(Of String, String)("txtDealerCode", dealerCode),
                New KeyValuePair(Of String, String)("txtUserName", "admin"),
                New KeyValuePair(Of String, String)("txtPassword", password)}
            Member(Of TextBox)(form, field.Key).Text = field.Value
        Next
    End Sub

    Private Function Authorise() As List(Of String)
        Return ClickAnsweringYes(Member(Of Button)(form, "btnAuthorise"))
    End Function

    <Fact>
    Public Sub EmptyFieldOrWrongPassword_GivesAMessage_AndSavesNothing()
        Fill("", "secret")
        Assert.Equal({"Please enter the dealer code."}, Authorise())
        Assert.Null(Registry.LocalMachine.OpenSubKey(ProfilesKey & profile))

        ' users.txt holds D1's password only as the encoded form of "secret", so "wrong" fails the
        ' login.
        Fill("D1", "wrong")
        Assert.Equal({"Invalid user name, password or dealer code."}, Authorise())
        Assert.Null(Registry.LocalMachine.OpenSubKey(ProfilesKey & profile))
        Assert.False(form.IsDisposed)
        Assert.Null(OpenForm(Of frmSettings)())
    End Sub

    <Fact>
    Public Sub GoodDetails_SaveTheProfile_ShownInProfileSettings_AndOpenSettings()
        Fill("D1", "secret")
        Assert.Empty(Authorise())

        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(ProfilesKey & profile)
            Assert.NotNull(key)
            ' The stored password is the encoded value, not the plain text typed into the form.
            Assert.Equal({profile, backend.WsMainUrl, "D1", "admin", BackendFixture.Password, "Active"},
                         {"ProfileName", "ServerPath", "DealerCode", "UserName", "Password", "ProfileStatus"}.Select(Function(v) CStr(key.GetValue(v))))
        End Using
        Assert.Equal({profile, backend.WsMainUrl, "D1", "admin"}, {cSession.cProfileName, cSession.ServerPath, cSession.DealerCode, cSession.UserName})
        ' 7 is the EmployeeID on the D1 line that BackendFixture writes to users.txt.
        Assert.Equal(7, cSession.LogedInEmployeeID)
        Assert.True(form.IsDisposed)
        Assert.NotNull(OpenForm(Of frmSettings)())

        Dim profiles As New frmProfiles()
        profiles.Show()
        Application.DoEvents()
        Dim grid As DataGridView = Member(Of DataGridView)(profiles, "dgvProfiles")
        Assert.Contains(profile, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("ProfileName").Value)))
    End Sub

End Class
