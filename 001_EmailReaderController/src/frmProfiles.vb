' Manages email-reader profiles that are stored as subkeys of one HKLM registry key. It shows them
' in a grid and lets the user activate, deactivate or delete one. LoadProfiles reads every subkey
' into ProfilesList objects, copies them into dgvProfiles, and sets the detail labels and buttons
' from the first row; the Load event and each confirmed change call it. The button handlers find
' the selected row's key by its ProfileName cell and write through getLocalMachinePlatformWise,
' which picks the same registry view that getRegistryKeyPlatformWise reads from.
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.Text
Imports System.Windows
Imports System.Windows.Forms
Imports Microsoft.Win32
Public Class frmProfiles

	''' <summary>
	''' Plain holder for one profile's registry values; LoadProfiles fills a list of these and then
	''' copies each field into the matching grid column.
	''' </summary>
	Public Class ProfilesList
		Public Property ProfName() As String
			Get
				Return m_ProfName
			End Get
			Set
				m_ProfName = Value
			End Set
		End Property
		Private m_ProfName As String
		Public Property ServerPath() As String
			Get
				Return m_ServerPath
			End Get
			Set
				m_ServerPath = Value
			End Set
		End Property
		Private m_ServerPath As String
		Public Property DealerCode() As String
			Get
				Return m_DealerCode
			End Get
			Set
				m_DealerCode = Value
			End Set
		End Property
		Private m_DealerCode As String
        Public Property RunningStatus() As String
            Get
                Return m_RunningStatus
            End Get
            Set(ByVal Value As String)
                m_RunningStatus = Value
            End Set
        End Property
        Private m_RunningStatus As String
		''' <summary>
		''' Filled by converting a registry string in LoadProfiles, so that text must parse as a
		''' date under the current culture.
		''' </summary>
		Public Property LastRunTime() As DateTime
			Get
				Return m_LastRunTime
			End Get
			Set
				m_LastRunTime = Value
			End Set
		End Property
		Private m_LastRunTime As DateTime
	End Class

    ''' <summary>
    ''' Switches the ProfileStatus value of the current row's key between Active and Inactive after
    ''' confirmation. A status cell holding any other text leaves everything unchanged. Only the
    ''' registry and the grid change, which is why the message asks for a service restart.
    ''' </summary>
    Private Sub btnActivate_Click(sender As System.Object, e As System.EventArgs) Handles btnActivate.Click
        Try
            Dim regKey As RegistryKey
            If dgvProfiles.SelectedRows.Count > 0 Then
                ' The row comes from CurrentCell, not SelectedRows; the count check only makes
                ' sure some row is selected.
                If dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("RunningStatus").FormattedValue.ToString = "Active" Then
                    If MessageBox.Show("Do you want to deactivate this profile?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        ' The path is the root plus the trimmed ProfileName cell, so it relies on
                        ' each subkey being named the same as its ProfileName value.
                        Dim sKeyPath As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("ProfileName").FormattedValue.ToString.Trim
                        ' CreateSubKey opens the key for writing, or creates it if it is absent,
                        ' in the view chosen by getLocalMachinePlatformWise; a refused write under
                        ' HKLM ends in the Catch.
                        regKey = getLocalMachinePlatformWise(sKeyPath).CreateSubKey(sKeyPath)
                        regKey.SetValue("ProfileStatus", "Inactive")
                        regKey.Close()
                        ' Keeps the shared session status in step when the edited profile is the
                        ' one the session is using.
                        If dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("ProfileName").FormattedValue.ToString.Trim = cSession.cProfileName Then
                            cSession.CurentProfileStatus = "Inactive"
                        End If
                        MessageBox.Show("Profile deactivated successfully, Please restart the service to apply changes", "Confirmation")
                        ' Reloading rebuilds the grid, so the status cell and the button caption
                        ' show the new value.
                        LoadProfiles()
                    End If
                ElseIf dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("RunningStatus").FormattedValue.ToString = "Inactive" Then
                    If MessageBox.Show("Do you want to activate this profile?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        Dim sKeyPath As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("ProfileName").FormattedValue.ToString.Trim
                        regKey = getLocalMachinePlatformWise(sKeyPath).CreateSubKey(sKeyPath)
                        regKey.SetValue("ProfileStatus", "Active")
                        regKey.Close()
                        If dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("ProfileName").FormattedValue.ToString.Trim = cSession.cProfileName Then
                            cSession.CurentProfileStatus = "Active"
                        End If
                        MessageBox.Show("Profile activated successfully, Please restart the service to apply changes", "Confirmation")
                        LoadProfiles()
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure is only reported; a value already written stays written.
            MessageBox.Show(ex.Message, "Calritro Email Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Try
            If dgvProfiles.SelectedRows.Count > 0 Then
                If MessageBox.Show("Do you want to delete this profile?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    Dim sKeyPath As String = "Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("ProfileName").FormattedValue.ToString.Trim
                    ' DeleteSubKey with True throws if the key is missing or has subkeys of its
                    ' own; both cases end in the error box.
                    getLocalMachinePlatformWise(sKeyPath).DeleteSubKey(sKeyPath, True)
                    MessageBox.Show("Profile deleted successfully, Please restart the service to apply changes", "Confirmation")
                    LoadProfiles()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Calritro Email Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

	''' <summary>
	''' Subkey names from the latest load; an empty array when the root key has no subkeys.
	''' </summary>
	Private sProfileName() As String = Nothing
	''' <summary>
	''' Leaves the grid and labels untouched when the root key opens in neither view. Otherwise each
	''' subkey becomes one row, in the order GetSubKeyNames returns them.
	''' </summary>
	Private Sub LoadProfiles()
		Dim regKey As RegistryKey = getRegistryKeyPlatformWise("Software\VB and VBA Program Settings\calritro\EmailReaderLogin")

		Dim ProfilesList As Generic.List(Of ProfilesList) = New Generic.List(Of ProfilesList)()

		If Not regKey Is Nothing Then
			If Not regKey Is Nothing AndAlso regKey.SubKeyCount > 0 Then
                sProfileName = regKey.GetSubKeyNames
            Else
                sProfileName = New String() {}
			End If
			' The root is closed before the loop; each profile key is opened and closed on its
			' own.
			regKey.Close()

			For Each item As String In sProfileName
                Dim RegKey1 As RegistryKey = getRegistryKeyPlatformWise("Software\VB and VBA Program Settings\calritro\EmailReaderLogin\" & item)
				' Missing values fall back to empty text, Active for the status, and a fixed date
				' string for the last run. DirectCast needs every value that is present to be
				' stored as a string, so a numeric value throws here.
				ProfilesList.Add(New ProfilesList() With {
					  .ProfName = DirectCast(RegKey1.GetValue("ProfileName", ""), String),
					  .ServerPath = DirectCast(RegKey1.GetValue("ServerPath", ""), String),
					  .DealerCode = DirectCast(RegKey1.GetValue("DealerCode", ""), String),
					  .RunningStatus = DirectCast(RegKey1.GetValue("ProfileStatus", "Active"), String),
					  .LastRunTime = System.Convert.ToDateTime(DirectCast(RegKey1.GetValue("LastRunTime", "01/01/1990"), String))
				 })
				RegKey1.Close()
			Next

			' Rows are cleared and added again, so a reload after a change never duplicates
			' entries; grid row i matches ProfilesList(i).
			dgvProfiles.Rows.Clear()
			Dim i As Long
			For i = 0 To ProfilesList.Count - 1
				dgvProfiles.Rows.Add()
				dgvProfiles.Rows(i).Cells("ProfileName").Value = ProfilesList(i).ProfName
                dgvProfiles.Rows(i).Cells("ServerPath").Value = ProfilesList(i).ServerPath
                dgvProfiles.Rows(i).Cells("DealerCode").Value = ProfilesList(i).DealerCode
                dgvProfiles.Rows(i).Cells("RunningStatus").Value = ProfilesList(i).RunningStatus
                dgvProfiles.Rows(i).Cells("LastExecutionTime").Value = ProfilesList(i).LastRunTime
			Next

			' The details and the button state come from the first row, matching what
			' SelectionChanged shows for it; with no profiles both buttons are disabled.
			If dgvProfiles.Rows.Count > 0 Then
				lblProfName.Text = dgvProfiles.Rows(0).Cells("ProfileName").FormattedValue.ToString
                lblServiceUrl.Text = dgvProfiles.Rows(0).Cells("ServerPath").FormattedValue.ToString
                lblDealerCode.Text = dgvProfiles.Rows(0).Cells("DealerCode").FormattedValue.ToString
                btnDelete.Enabled = True
				btnActivate.Enabled = True
                If dgvProfiles.Rows(0).Cells("RunningStatus").FormattedValue.ToString = "Active" Then
                    btnActivate.Text = "Deactivate"
                Else
                    btnActivate.Text = "Activate"
                End If
			Else
                lblProfName.Text = ""
                lblServiceUrl.Text = ""
                lblDealerCode.Text = ""
                btnDelete.Enabled = False
                btnActivate.Enabled = False
                btnActivate.Text = "Activate"
			End If

		End If
	End Sub
    ''' <summary>
    ''' For a 32-bit process on 64-bit Windows, the key is looked for first in the 64-bit view and
    ''' then in the 32-bit view; otherwise the process's default HKLM view is used. The key opens
    ''' read-only, and Nothing means it exists in neither view.
    ''' </summary>
    Public Function getRegistryKeyPlatformWise(ByVal keyValue As String) As RegistryKey
        Dim key As RegistryKey = Nothing
        Try
            If Environment.Is64BitOperatingSystem And Not Environment.Is64BitProcess Then
                Dim localKey64 As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)
                key = localKey64.OpenSubKey(keyValue)
                If key Is Nothing Then
                    Dim localKey32 As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry32)
                    key = localKey32.OpenSubKey(keyValue)
                End If
            Else
                key = Registry.LocalMachine.OpenSubKey(keyValue)
            End If
            Return key
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the HKLM base key of the view that getRegistryKeyPlatformWise would read keyValue from.
    ''' </summary>
    Private Function getLocalMachinePlatformWise(ByVal keyValue As String) As RegistryKey
        ' Makes the same choice as getRegistryKeyPlatformWise: the 64-bit base is returned if the
        ' probe finds keyValue there, else the 32-bit base, so a key found in neither view is
        ' created in the 32-bit view. Using disposes only the probe, never the returned base.
        If Environment.Is64BitOperatingSystem AndAlso Not Environment.Is64BitProcess Then
            Dim localKey64 As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)
            Using probe As RegistryKey = localKey64.OpenSubKey(keyValue)
                If probe IsNot Nothing Then Return localKey64
            End Using
            Return RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry32)
        End If
        Return Registry.LocalMachine
    End Function

    ''' <summary>
    ''' Keeps the labels and the button caption in line with the current row; the caption decides
    ''' nothing, because btnActivate_Click reads the status cell again.
    ''' </summary>
    Private Sub dgvProfiles_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles dgvProfiles.SelectionChanged
        If dgvProfiles.SelectedRows.Count > 0 Then
            lblProfName.Text = dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("ProfileName").FormattedValue.ToString
            lblServiceUrl.Text = dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("ServerPath").FormattedValue.ToString
            lblDealerCode.Text = dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("DealerCode").FormattedValue.ToString
            btnDelete.Enabled = True
            btnActivate.Enabled = True
            If dgvProfiles.Rows(dgvProfiles.CurrentCell.RowIndex).Cells("RunningStatus").FormattedValue.ToString = "Active" Then
                btnActivate.Text = "Deactivate"
            Else
                btnActivate.Text = "Activate"
            End If
        Else
            lblProfName.Text = ""
            lblServiceUrl.Text = ""
            lblDealerCode.Text = ""
            btnDelete.Enabled = False
            btnActivate.Enabled = False
            btnActivate.Text = "Activate"
        End If
    End Sub

    ''' <summary>
    ''' Fills the grid once when the form opens; later fills follow only confirmed changes.
    ''' </summary>
    Private Sub frmProfiles_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadProfiles()
    End Sub
End Class
