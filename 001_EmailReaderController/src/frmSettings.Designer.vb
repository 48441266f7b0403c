<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnViewLog = New System.Windows.Forms.Button()
        Me.btnClearLog = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLogFilePath = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkWriteToLog = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtInterval = New System.Windows.Forms.TextBox()
        Me.dtpFinishingTime = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpStartingTime = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSupplierRepondStatus = New System.Windows.Forms.LinkLabel()
        Me.lvlVersion = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnProfiles = New System.Windows.Forms.Button()
        Me.btnVerifyService = New System.Windows.Forms.Button()
        Me.btnRestartService = New System.Windows.Forms.Button()
        Me.Panel6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 1)
        Me.Panel1.TabIndex = 0
        '
        'btnViewLog
        '
        Me.btnViewLog.BackgroundImage = CType(resources.GetObject("btnViewLog.BackgroundImage"), System.Drawing.Image)
        Me.btnViewLog.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewLog.Image = My.Resources.Resources.view
        Me.btnViewLog.Location = New System.Drawing.Point(95, 10)
        Me.btnViewLog.Name = "btnViewLog"
        Me.btnViewLog.Size = New System.Drawing.Size(90, 38)
        Me.btnViewLog.TabIndex = 5
        Me.btnViewLog.Text = "View Log"
        Me.btnViewLog.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnClearLog
        '
        Me.btnClearLog.BackgroundImage = CType(resources.GetObject("btnClearLog.BackgroundImage"), System.Drawing.Image)
        Me.btnClearLog.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClearLog.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearLog.Image = My.Resources.Resources.ss_sub_reset
        Me.btnClearLog.Location = New System.Drawing.Point(191, 10)
        Me.btnClearLog.Name = "btnClearLog"
        Me.btnClearLog.Size = New System.Drawing.Size(90, 38)
        Me.btnClearLog.TabIndex = 6
        Me.btnClearLog.Text = "Clear Log"
        Me.btnClearLog.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = My.Resources.Resources.ss_sub_save
        Me.btnSave.Location = New System.Drawing.Point(479, 10)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 38)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = My.Resources.Resources.ss_sub_close
        Me.btnCancel.Location = New System.Drawing.Point(575, 10)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Close"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.GroupBox5)
        Me.Panel6.Controls.Add(Me.GroupBox3)
        Me.Panel6.Controls.Add(Me.lblSupplierRepondStatus)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(10, 10)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(670, 166)
        Me.Panel6.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtLogFilePath)
        Me.GroupBox5.Controls.Add(Me.btnBrowse)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox5.Location = New System.Drawing.Point(0, 66)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(670, 45)
        Me.GroupBox5.TabIndex = 55
        Me.GroupBox5.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Log File Path:"
        '
        'txtLogFilePath
        '
        Me.txtLogFilePath.Location = New System.Drawing.Point(122, 17)
        Me.txtLogFilePath.Name = "txtLogFilePath"
        Me.txtLogFilePath.ReadOnly = True
        Me.txtLogFilePath.Size = New System.Drawing.Size(506, 20)
        Me.txtLogFilePath.TabIndex = 13
        '
        'btnBrowse
        '
        Me.btnBrowse.BackgroundImage = CType(resources.GetObject("btnBrowse.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowse.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrowse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.Location = New System.Drawing.Point(634, 9)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(30, 33)
        Me.btnBrowse.TabIndex = 52
        Me.btnBrowse.Text = "..."
        Me.btnBrowse.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.chkWriteToLog)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtInterval)
        Me.GroupBox3.Controls.Add(Me.dtpFinishingTime)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.dtpStartingTime)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(670, 66)
        Me.GroupBox3.TabIndex = 51
        Me.GroupBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(232, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Write to Log:"
        '
        'chkWriteToLog
        '
        Me.chkWriteToLog.AutoSize = True
        Me.chkWriteToLog.Location = New System.Drawing.Point(348, 42)
        Me.chkWriteToLog.Name = "chkWriteToLog"
        Me.chkWriteToLog.Size = New System.Drawing.Size(15, 14)
        Me.chkWriteToLog.TabIndex = 29
        Me.chkWriteToLog.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Interval (In Minutes):"
        '
        'txtInterval
        '
        Me.txtInterval.Location = New System.Drawing.Point(122, 39)
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(91, 20)
        Me.txtInterval.TabIndex = 27
        Me.txtInterval.Text = "0"
        Me.txtInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dtpFinishingTime
        '
        Me.dtpFinishingTime.CustomFormat = "hh:mm:00 tt"
        Me.dtpFinishingTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFinishingTime.Location = New System.Drawing.Point(348, 12)
        Me.dtpFinishingTime.Name = "dtpFinishingTime"
        Me.dtpFinishingTime.ShowUpDown = True
        Me.dtpFinishingTime.Size = New System.Drawing.Size(91, 20)
        Me.dtpFinishingTime.TabIndex = 24
        Me.dtpFinishingTime.Value = New Date(2009, 5, 5, 23, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Finishing Time:"
        '
        'dtpStartingTime
        '
        Me.dtpStartingTime.CustomFormat = "hh:mm:00 tt"
        Me.dtpStartingTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartingTime.Location = New System.Drawing.Point(122, 12)
        Me.dtpStartingTime.Name = "dtpStartingTime"
        Me.dtpStartingTime.ShowUpDown = True
        Me.dtpStartingTime.Size = New System.Drawing.Size(91, 20)
        Me.dtpStartingTime.TabIndex = 22
        Me.dtpStartingTime.Value = New Date(2009, 5, 5, 20, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Starting Time:"
        '
        'lblSupplierRepondStatus
        '
        Me.lblSupplierRepondStatus.AutoSize = True
        Me.lblSupplierRepondStatus.LinkColor = System.Drawing.Color.Red
        Me.lblSupplierRepondStatus.Location = New System.Drawing.Point(714, 83)
        Me.lblSupplierRepondStatus.Name = "lblSupplierRepondStatus"
        Me.lblSupplierRepondStatus.Size = New System.Drawing.Size(0, 13)
        Me.lblSupplierRepondStatus.TabIndex = 49
        '
        'lvlVersion
        '
        Me.lvlVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvlVersion.BackColor = System.Drawing.Color.Transparent
        Me.lvlVersion.ForeColor = System.Drawing.Color.SteelBlue
        Me.lvlVersion.Location = New System.Drawing.Point(564, 226)
        Me.lvlVersion.Name = "lvlVersion"
        Me.lvlVersion.Size = New System.Drawing.Size(116, 17)
        Me.lvlVersion.TabIndex = 29
        Me.lvlVersion.Text = "Ver. 0.0.0.0"
        Me.lvlVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btnProfiles)
        Me.Panel2.Controls.Add(Me.btnVerifyService)
        Me.Panel2.Controls.Add(Me.btnRestartService)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.btnViewLog)
        Me.Panel2.Controls.Add(Me.btnClearLog)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(10, 122)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(670, 54)
        Me.Panel2.TabIndex = 4
        '
        'btnProfiles
        '
        Me.btnProfiles.BackgroundImage = CType(resources.GetObject("btnProfiles.BackgroundImage"), System.Drawing.Image)
        Me.btnProfiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfiles.Image = My.Resources.Resources.profiles
        Me.btnProfiles.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProfiles.Location = New System.Drawing.Point(0, 10)
        Me.btnProfiles.Name = "btnProfiles"
        Me.btnProfiles.Size = New System.Drawing.Size(90, 38)
        Me.btnProfiles.TabIndex = 11
        Me.btnProfiles.Text = " Profiles"
        Me.btnProfiles.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnVerifyService
        '
        Me.btnVerifyService.BackgroundImage = CType(resources.GetObject("btnVerifyService.BackgroundImage"), System.Drawing.Image)
        Me.btnVerifyService.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerifyService.Image = CType(resources.GetObject("btnVerifyService.Image"), System.Drawing.Image)
        Me.btnVerifyService.Location = New System.Drawing.Point(383, 10)
        Me.btnVerifyService.Name = "btnVerifyService"
        Me.btnVerifyService.Size = New System.Drawing.Size(90, 38)
        Me.btnVerifyService.TabIndex = 10
        Me.btnVerifyService.Text = "Stop Service"
        Me.btnVerifyService.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnRestartService
        '
        Me.btnRestartService.BackgroundImage = CType(resources.GetObject("btnRestartService.BackgroundImage"), System.Drawing.Image)
        Me.btnRestartService.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRestartService.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestartService.Image = CType(resources.GetObject("btnRestartService.Image"), System.Drawing.Image)
        Me.btnRestartService.Location = New System.Drawing.Point(287, 10)
        Me.btnRestartService.Name = "btnRestartService"
        Me.btnRestartService.Size = New System.Drawing.Size(90, 38)
        Me.btnRestartService.TabIndex = 9
        Me.btnRestartService.Text = "Start Service" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnRestartService.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmSettings
        '
        Me.BackgroundImage = My.Resources.Resources.main_bg
        Me.ClientSize = New System.Drawing.Size(690, 196)
        Me.Controls.Add(Me.lvlVersion)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.Padding = New System.Windows.Forms.Padding(10, 10, 10, 20)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calritro Email Import - settings"
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnViewLog As System.Windows.Forms.Button
    Friend WithEvents btnClearLog As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblSupplierRepondStatus As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnVerifyService As System.Windows.Forms.Button
    Friend WithEvents btnRestartService As System.Windows.Forms.Button
    Friend WithEvents dtpStartingTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFinishingTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtInterval As System.Windows.Forms.TextBox
    Friend WithEvents lvlVersion As System.Windows.Forms.Label
    Friend WithEvents chkWriteToLog As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnProfiles As System.Windows.Forms.Button
End Class
