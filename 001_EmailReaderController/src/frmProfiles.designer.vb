<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfiles
    Inherits EmailReaderController.frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pnlProfileInfo = New System.Windows.Forms.Panel()
        Me.label3 = New System.Windows.Forms.Label()
        Me.lblProfName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDealerCode = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblServiceUrl = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnActivate = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.dgvProfiles = New System.Windows.Forms.DataGridView()
        Me.ProfileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServerPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DealerCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RunningStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastExecutionTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlTitleBar.SuspendLayout()
        CType(Me.pbMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRestore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProfileInfo.SuspendLayout()
        CType(Me.dgvProfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTitleBar
        '
        Me.pnlTitleBar.Size = New System.Drawing.Size(537, 33)
        '
        'lblTitle
        '
        Me.lblTitle.Size = New System.Drawing.Size(184, 17)
        Me.lblTitle.Text = "Calritro Email Import Service"
        '
        'pbMinimize
        '
        Me.pbMinimize.Location = New System.Drawing.Point(450, 1)
        '
        'pbRestore
        '
        Me.pbRestore.Location = New System.Drawing.Point(479, 2)
        '
        'pbClose
        '
        Me.pbClose.Location = New System.Drawing.Point(508, 2)
        '
        'pnlProfileInfo
        '
        Me.pnlProfileInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlProfileInfo.Controls.Add(Me.label3)
        Me.pnlProfileInfo.Controls.Add(Me.lblProfName)
        Me.pnlProfileInfo.Controls.Add(Me.Label1)
        Me.pnlProfileInfo.Controls.Add(Me.lblDealerCode)
        Me.pnlProfileInfo.Controls.Add(Me.Label2)
        Me.pnlProfileInfo.Controls.Add(Me.lblServiceUrl)
        Me.pnlProfileInfo.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlProfileInfo.Location = New System.Drawing.Point(29, 312)
        Me.pnlProfileInfo.Name = "pnlProfileInfo"
        Me.pnlProfileInfo.Size = New System.Drawing.Size(483, 72)
        Me.pnlProfileInfo.TabIndex = 30
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.BackColor = System.Drawing.Color.Transparent
        Me.label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.ForeColor = System.Drawing.Color.DimGray
        Me.label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label3.Location = New System.Drawing.Point(13, 8)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(46, 13)
        Me.label3.TabIndex = 20
        Me.label3.Text = "Profile :"
        '
        'lblProfName
        '
        Me.lblProfName.BackColor = System.Drawing.Color.Transparent
        Me.lblProfName.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblProfName.ForeColor = System.Drawing.Color.DimGray
        Me.lblProfName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProfName.Location = New System.Drawing.Point(102, 8)
        Me.lblProfName.Name = "lblProfName"
        Me.lblProfName.Size = New System.Drawing.Size(372, 19)
        Me.lblProfName.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(13, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Service URL :"
        '
        'lblDealerCode
        '
        Me.lblDealerCode.BackColor = System.Drawing.Color.Transparent
        Me.lblDealerCode.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblDealerCode.ForeColor = System.Drawing.Color.DimGray
        Me.lblDealerCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDealerCode.Location = New System.Drawing.Point(102, 48)
        Me.lblDealerCode.Name = "lblDealerCode"
        Me.lblDealerCode.Size = New System.Drawing.Size(372, 14)
        Me.lblDealerCode.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(13, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Dealer Code :"
        '
        'lblServiceUrl
        '
        Me.lblServiceUrl.BackColor = System.Drawing.Color.Transparent
        Me.lblServiceUrl.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblServiceUrl.ForeColor = System.Drawing.Color.DimGray
        Me.lblServiceUrl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblServiceUrl.Location = New System.Drawing.Point(102, 27)
        Me.lblServiceUrl.Name = "lblServiceUrl"
        Me.lblServiceUrl.Size = New System.Drawing.Size(372, 21)
        Me.lblServiceUrl.TabIndex = 21
        '
        'label7
        '
        Me.label7.BackColor = System.Drawing.Color.Transparent
        Me.label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label7.ForeColor = System.Drawing.Color.SeaGreen
        Me.label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label7.Location = New System.Drawing.Point(28, 292)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(198, 23)
        Me.label7.TabIndex = 31
        Me.label7.Text = "Selected Profile Information"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(12, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(162, 32)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Profile Settings"
        '
        'btnActivate
        '
        Me.btnActivate.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnActivate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnActivate.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnActivate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnActivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActivate.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.ForeColor = System.Drawing.Color.White
        Me.btnActivate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnActivate.Location = New System.Drawing.Point(282, 402)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(105, 34)
        Me.btnActivate.TabIndex = 27
        Me.btnActivate.Text = "Deactivate"
        Me.btnActivate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnActivate.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDelete.Location = New System.Drawing.Point(407, 402)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(104, 34)
        Me.btnDelete.TabIndex = 28
        Me.btnDelete.Text = "Delete Profile"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'dgvProfiles
        '
        Me.dgvProfiles.AllowUserToAddRows = False
        Me.dgvProfiles.AllowUserToDeleteRows = False
        Me.dgvProfiles.AllowUserToResizeRows = False
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvProfiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvProfiles.BackgroundColor = System.Drawing.Color.White
        Me.dgvProfiles.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvProfiles.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgvProfiles.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvProfiles.ColumnHeadersHeight = 18
        Me.dgvProfiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvProfiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProfileName, Me.ServerPath, Me.DealerCode, Me.RunningStatus, Me.LastExecutionTime})
        Me.dgvProfiles.Location = New System.Drawing.Point(29, 87)
        Me.dgvProfiles.MultiSelect = False
        Me.dgvProfiles.Name = "dgvProfiles"
        Me.dgvProfiles.RowHeadersVisible = False
        Me.dgvProfiles.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvProfiles.RowTemplate.Height = 35
        Me.dgvProfiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvProfiles.Size = New System.Drawing.Size(483, 191)
        Me.dgvProfiles.TabIndex = 26
        '
        'ProfileName
        '
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileName.DefaultCellStyle = DataGridViewCellStyle18
        Me.ProfileName.HeaderText = "Profile Name"
        Me.ProfileName.Name = "ProfileName"
        Me.ProfileName.ReadOnly = True
        Me.ProfileName.Width = 280
        '
        'ServerPath
        '
        Me.ServerPath.HeaderText = "Server Path"
        Me.ServerPath.Name = "ServerPath"
        Me.ServerPath.ReadOnly = True
        Me.ServerPath.Visible = False
        '
        'DealerCode
        '
        Me.DealerCode.HeaderText = "Dealer Code"
        Me.DealerCode.Name = "DealerCode"
        Me.DealerCode.ReadOnly = True
        Me.DealerCode.Visible = False
        '
        'RunningStatus
        '
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunningStatus.DefaultCellStyle = DataGridViewCellStyle19
        Me.RunningStatus.HeaderText = "Status"
        Me.RunningStatus.Name = "RunningStatus"
        Me.RunningStatus.ReadOnly = True
        Me.RunningStatus.Width = 180
        '
        'LastExecutionTime
        '
        Me.LastExecutionTime.HeaderText = "Last Execution"
        Me.LastExecutionTime.Name = "LastExecutionTime"
        Me.LastExecutionTime.ReadOnly = True
        Me.LastExecutionTime.Visible = False
        '
        'frmProfiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._2
        Me.ClientSize = New System.Drawing.Size(537, 458)
        Me.Controls.Add(Me.pnlProfileInfo)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.dgvProfiles)
        Me.Name = "frmProfiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmProfiles"
        Me.Controls.SetChildIndex(Me.pnlTitleBar, 0)
        Me.Controls.SetChildIndex(Me.dgvProfiles, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.btnActivate, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.label7, 0)
        Me.Controls.SetChildIndex(Me.pnlProfileInfo, 0)
        Me.pnlTitleBar.ResumeLayout(False)
        Me.pnlTitleBar.PerformLayout()
        CType(Me.pbMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRestore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProfileInfo.ResumeLayout(False)
        Me.pnlProfileInfo.PerformLayout()
        CType(Me.dgvProfiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Private WithEvents pnlProfileInfo As System.Windows.Forms.Panel
	Friend WithEvents label3 As System.Windows.Forms.Label
	Friend WithEvents lblProfName As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lblDealerCode As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents lblServiceUrl As System.Windows.Forms.Label
	Friend WithEvents label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents btnActivate As System.Windows.Forms.Button
	Friend WithEvents btnDelete As System.Windows.Forms.Button
	Private WithEvents dgvProfiles As System.Windows.Forms.DataGridView
    Private WithEvents ProfileName As System.Windows.Forms.DataGridViewTextBoxColumn
	Private WithEvents ServerPath As System.Windows.Forms.DataGridViewTextBoxColumn
	Private WithEvents DealerCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents RunningStatus As System.Windows.Forms.DataGridViewTextBoxColumn
	Private WithEvents LastExecutionTime As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
