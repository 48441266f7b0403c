Imports Microsoft.Win32

''' <summary>
''' The Authorise/Setup form. It signs in to the back end at the server path given, keeps the details
''' in cSession and in the profile's key under EmailReaderLogin, and opens frmSettings in its place.
''' </summary>
Public Class frmAuthorise

    Private Const ProfilesKey As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\"
    ''' <summary>
    ''' Set once Settings is open, so that closing this form then does not end the command-line run.
    ''' </summary>
    Private mbAuthorised As Boolean = False

    Private Sub btnAuthorise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuthorise.Click
        Dim sProfileName As String = txtProfileName.Text.Trim
        Dim sServerPath As String = txtServerPath.Text.Trim
        Dim sDealerCode As String = txtDealerCode.Text.Trim
        Dim sUserName As String = txtUserName.Text.Trim
        Dim sPassword As String = txtPassword.Text
        Dim iEmployeeID As Integer = 0
        Dim bLoggedIn As Boolean = False

        If Not IsFilled(txtProfileName, sProfileName, "profile name") OrElse Not IsFilled(txtServerPath, sServerPath, "server path") _
           OrElse Not IsFilled(txtDealerCode, sDealerCode, "dealer code") OrElse Not IsFilled(txtUserName, sUserName, "user name") _
           OrElse Not IsFilled(txtPassword, sPassword, "password") Then Exit Sub

        Me.Cursor = cSession.BusyMousePointer
        Try
            Dim sIPAddress As String = mCommon.GetLocalIPAddress(mCommon.GetMachineName)
            ' The start-up client may already have opened its channel to the configured address, so
            ' a new client is made for the address given here, with the configured binding.
            mCommon.oWS = New ws.wsMainSoapClient("wsMainSoap", sServerPath)
            bLoggedIn = mCommon.oWS.EmployeeLogin(sUserName, mCommon.EncodePassword(sPassword), iEmployeeID, 2, mCommon.GetMACAddress(), sIPAddress, sIPAddress, -1, False, sDealerCode)
        Catch ex As Exception
            Me.Cursor = cSession.NormalMousePointer
            MsgBox("Unable to authorise." & vbNewLine & ex.Message, MsgBoxStyle.Information, "Calritro Email Import")
            Exit Sub
        End Try
        Me.Cursor = cSession.NormalMousePointer

        If Not bLoggedIn Then
            MsgBox("Invalid user name, password or dealer code.", MsgBoxStyle.Information, "Calritro Email Import")
            txtPassword.Focus()
            Exit Sub
        End If

        ' The password is kept as the back end takes it (EncodePassword); the service sends it as stored.
        Try
            Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey(ProfilesKey & sProfileName, True)
            If regKey Is Nothing Then
                regKey = Registry.LocalMachine.CreateSubKey(ProfilesKey & sProfileName)
                regKey.SetValue("ProfileStatus", "Active")
            End If
            regKey.SetValue("ProfileName", sProfileName)
            regKey.SetValue("ServerPath", sServerPath)
            regKey.SetValue("DealerCode", sDealerCode)
            regKey.SetValue("UserName", sUserName)
            regKey.SetValue("Password", mCommon.EncodePassword(sPassword))
            cSession.CurentProfileStatus = CStr(regKey.GetValue("ProfileStatus", "Active"))
            regKey.Close()
        Catch ex As Exception
            MsgBox("Unable to save the profile." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Calritro Email Import")
            Exit Sub
        End Try

        cSession.cProfileName = sProfileName
        cSession.ServerPath = sServerPath
        cSession.DealerCode = sDealerCode
        cSession.UserName = sUserName
        cSession.Password = mCommon.EncodePassword(sPassword)
        cSession.LogedInEmployeeID = iEmployeeID

        mbAuthorised = True
        Dim oSettings As New frmSettings
        oSettings.StartPosition = FormStartPosition.CenterScreen
        oSettings.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' False, with a message and the box focused, when the field is empty.
    ''' </summary>
    Private Function IsFilled(ByVal oBox As TextBox, ByVal sValue As String, ByVal sName As String) As Boolean
        If sValue <> "" Then Return True
        MsgBox("Please enter the " & sName & ".", MsgBoxStyle.Information, "Calritro Email Import")
        oBox.Focus()
        Return False
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel or the title bar's close: on the command-line path (mbDerect) nothing else is open, so
    ''' the process ends.
    ''' </summary>
    Private Sub frmAuthorise_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If mbDerect AndAlso Not mbAuthorised Then End
    End Sub

End Class
