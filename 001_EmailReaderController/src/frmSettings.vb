' Windows Forms settings screen for the email import, loading schedule, interval, log folder and
' logging flag through mCommon.get_Config and writing them back with mCommon.set_Config. On load
' the version label is filled and GetSettings binds the stored values to the controls; Save copies
' the controls, plus connection details from cSession, into a ConfigSettings value. Other buttons
' view or empty the per-profile log file, pick a log folder, start or stop the service and open
' the profiles dialog. PrepayConnectionImport and SaveTextToFile append run summaries to a log in
' strLogFilePath, which GetSettings refreshes from the stored LogPath.
Imports System
Imports System.ComponentModel

Public Class frmSettings
    ''' <summary>
    ''' Log folder used by PrepayConnectionImport; it holds "C:\" until GetSettings copies the
    ''' configured LogPath into it.
    ''' </summary>
    Dim strLogFilePath As String = "C:\"
    Dim miTimeOut As Integer
    ''' <summary>
    ''' Imported reference text written into the run summary by PrepayConnectionImport.
    ''' </summary>
    Dim sImpotedRef As String
    ''' <summary>
    ''' Set by SaveSettings and read by btnSave_Click right after, so the success message appears
    ''' only when the save did not throw.
    ''' </summary>
    Dim mbSaveFailed As Boolean

    Private Sub btnViewLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewLog.Click
        Dim sr As System.IO.StreamReader = Nothing
        Try

            Dim mFrmLog As New frmViewLog
            Dim mPath As String = mCommon.get_Config("Calritro Email Import").LogPath & "\" & cSession.cProfileName & "\\CalritroEmailImportLog.txt"

            ' A missing file or folder throws here, and the Catch shows the exception message
            ' instead of opening the viewer.
            sr = IO.File.OpenText(mPath)

            mFrmLog.rtbView.Text = sr.ReadToEnd

            ' The viewer is owned by this form but shown non-modally, so both stay usable.
            mFrmLog.Owner = Me
            mFrmLog.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Calritro Email Import")
        Finally
            ' Runs on success and failure, so the reader is always released once the text is
            ' copied.
            If Not sr Is Nothing Then sr.Close()
            sr = Nothing
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' When mbDerect is set, End stops the whole application; otherwise only this form closes.
        If mbDerect Then End Else Me.Close()
    End Sub

    Private Sub btnClearLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearLog.Click


        Dim bCleared As Boolean = False
        Dim sw As System.IO.StreamWriter = Nothing

        Try
            If MsgBox("Do you want to clear the log file.", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Calritro Email Import") = MsgBoxResult.Yes Then

                Dim mSetting As mCommon.ConfigSettings = mCommon.get_Config("Calritro Email Import")
                Dim mPath As String = mSetting.LogPath & "\" & cSession.cProfileName & "\\CalritroEmailImportLog.txt"

                ' Only an existing log is emptied; a missing file is not created and no success
                ' message follows.
                If IO.File.Exists(mPath) = True Then
                    ' CreateText truncates the existing file to zero length.
                    sw = IO.File.CreateText(mPath)
                    sw.Write("")
                    sw.Flush()
                    bCleared = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Calritro Email Import")
        Finally
            If sw Is Nothing = False Then
                sw.Close()
            End If
            sw = Nothing
            ' Shown from Finally after the writer is closed, so the file is released before the
            ' user is told.
            If bCleared Then MsgBox("Log file successfully cleared.", MsgBoxStyle.Information, "Calritro Email Import")
        End Try

    End Sub

    Private Sub frmSaleExportSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lvlVersion.Text = String.Format("Version {0}.{1}.{2:00}.{3:00}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        GetSettings()
    End Sub


    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        FolderBrowserDialog1.ShowDialog()
        If FolderBrowserDialog1.SelectedPath <> "" Then
            txtLogFilePath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
    Private Sub GetSettings()
        'Retrieves Settings from Config File and Binds with form (Retrieves Settings from Registry - Windows) --
        Try
            Dim mSetting As mCommon.ConfigSettings = mCommon.get_Config("Calritro Email Import")
            ' Only the stored time of day is kept and placed on today's date, so a stored 08:30 on
            ' any date shows as 08:30 today.
            dtpStartingTime.Value = Today.Add(mSetting.StartingTime.TimeOfDay)
            dtpFinishingTime.Value = Today.Add(mSetting.FinishingTime.TimeOfDay)
            txtInterval.Text = mSetting.Interval
            txtLogFilePath.Text = mSetting.LogPath
            strLogFilePath = mSetting.LogPath
            chkWriteToLog.Checked = mSetting.WriteToLog
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Calritro Email Import")
        End Try
    End Sub

    Private Sub SaveSettings()
        ' Save the Setting to the Config File --
        mbSaveFailed = False
        Try
            Dim mSetting As mCommon.ConfigSettings
            ' TimeValue drops the date part of the picker value and keeps only its time.
            mSetting.StartingTime = TimeValue(dtpStartingTime.Value.ToString).ToString
            mSetting.FinishingTime = TimeValue(dtpFinishingTime.Value.ToString).ToString
            ' Concatenating with "" turns a Nothing text into "", which Val reads as 0; Val stops
            ' at the first non-numeric character, so "15abc" gives 15.
            mSetting.Interval = Val(String.Concat(txtInterval.Text, ""))
            mSetting.LogPath = txtLogFilePath.Text
            ' Connection details come from the current session, so saving the form writes them
            ' back unchanged alongside the edited fields.
            mSetting.LocalServiceAddress = cSession.ServerPath
            mSetting.DealerCode = cSession.DealerCode
            mSetting.UserName = cSession.UserName
            mSetting.Password = cSession.Password
            mSetting.WriteToLog = chkWriteToLog.Checked
            ' Save the Setting to the Config File --
            mCommon.set_Config("Calritro Email Import", mSetting)
        Catch ex As Exception
            mbSaveFailed = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Calritro Email Import")
        End Try
    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Cursor = cSession.BusyMousePointer
        SaveSettings()
        Me.Cursor = cSession.NormalMousePointer
        If Not mbSaveFailed Then MsgBox("Settings Saved", MsgBoxStyle.Information, "Calritro Email Import")
    End Sub

    Private Sub btnRestartService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestartService.Click
        Try
            Me.Cursor = cSession.BusyMousePointer
            ' Any exception from starting the service is discarded without a message.
            StarService()
            Me.Cursor = cSession.NormalMousePointer
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnVerifyService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerifyService.Click
        Try
            Me.Cursor = cSession.BusyMousePointer
            ' Any exception from stopping the service is discarded without a message.
            StopService()
            Me.Cursor = cSession.NormalMousePointer
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends a start line, then either the imported list or a no-emails line, then a finish line,
    ''' with "(Immediate)" marking immediate runs; any exception's message is appended to the same
    ''' log in place of the rest.
    ''' </summary>
    Private Sub PrepayConnectionImport(ByVal NextImmediateTime As Date, ByVal isImmediate As Boolean)
        Try
            If isImmediate = False Then
                SaveTextToFile("Calritro Email import started on --------------: " & Now & vbCrLf, strLogFilePath)
            Else
                SaveTextToFile("Calritro Email import started on (Immediate) --------------: " & Now & vbCrLf, strLogFilePath)
            End If

            If sImpotedRef.ToString.Trim = "" Then
                SaveTextToFile("No Emails to import : " & vbCrLf, strLogFilePath)
            Else
                SaveTextToFile("Email imported list : " & vbCrLf & sImpotedRef & vbCrLf, strLogFilePath)
            End If


            If isImmediate = False Then
                SaveTextToFile("Calritro Email import finished on -------------: " & Now & vbCrLf, strLogFilePath)
            Else
                SaveTextToFile("Calritro Email import finished on (Immediate)-------------: " & Now & vbCrLf, strLogFilePath)
            End If
        Catch ex As Exception
            SaveTextToFile(ex.Message & vbCrLf, strLogFilePath)

        End Try
    End Sub


    ''' <summary>
    ''' Appends strData to EmailImportLog.txt in the given folder, creating the file if needed, and
    ''' returns True on success; on failure the writer is closed and the exception is thrown again
    ''' to the caller.
    ''' </summary>
    Private Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String) As Boolean
        Dim bAns As Boolean = False
        Dim objReader As System.IO.StreamWriter

        Try
            ' "".Trim is evaluated before the concatenation, so only an empty or Nothing path
            ' falls back to "C:"; a path of spaces is used as given.
            If FullPath & "".Trim = "" Then
                FullPath = "C:"
            End If

            objReader = New System.IO.StreamWriter(FullPath & "\EmailImportLog.txt", True)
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

    Private Sub txtInterval_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtInterval.Validating

        ' Setting e.Cancel keeps focus in the box until the value passes; non-numeric text is also
        ' cleared.
        If Not IsNumeric(txtInterval.Text) Then
            MsgBox("Please enter numbers only.", MsgBoxStyle.Information, "Calritro Email Import")
            txtInterval.Text = ""
            e.Cancel = True
        ElseIf txtInterval.Text < 0 Then
            MsgBox("Cannot enter negutive numbers.", MsgBoxStyle.Information, "Calritro Email Import")
            e.Cancel = True
        End If

    End Sub

    Private Sub btnProfiles_Click(sender As System.Object, e As System.EventArgs) Handles btnProfiles.Click
        Dim mfrm As New frmProfiles
        ' Opened modally, so this form waits until the profiles dialog closes.
        mfrm.ShowDialog()
    End Sub
End Class
