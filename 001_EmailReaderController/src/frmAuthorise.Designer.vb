<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuthorise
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
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.lblProfileName = New System.Windows.Forms.Label()
        Me.txtProfileName = New System.Windows.Forms.TextBox()
        Me.lblServerPath = New System.Windows.Forms.Label()
        Me.txtServerPath = New System.Windows.Forms.TextBox()
        Me.lblDealerCode = New System.Windows.Forms.Label()
        Me.txtDealerCode = New System.Windows.Forms.TextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnAuthorise = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlTitleBar.SuspendLayout()
        CType(Me.pbMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRestore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Size = New System.Drawing.Size(184, 17)
        Me.lblTitle.Text = "Calritro Email Import Service"
        '
        'lblProfileName
        '
        Me.lblProfileName.AutoSize = True
        Me.lblProfileName.BackColor = System.Drawing.Color.Transparent
        Me.lblProfileName.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblProfileName.ForeColor = System.Drawing.Color.DimGray
        Me.lblProfileName.Location = New System.Drawing.Point(29, 96)
        Me.lblProfileName.Name = "lblProfileName"
        Me.lblProfileName.Size = New System.Drawing.Size(80, 13)
        Me.lblProfileName.TabIndex = 11
        Me.lblProfileName.Text = "Profile Name :"
        '
        'txtProfileName
        '
        Me.txtProfileName.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.txtProfileName.Location = New System.Drawing.Point(126, 92)
        Me.txtProfileName.Name = "txtProfileName"
        Me.txtProfileName.Size = New System.Drawing.Size(255, 22)
        Me.txtProfileName.TabIndex = 1
        '
        'lblServerPath
        '
        Me.lblServerPath.AutoSize = True
        Me.lblServerPath.BackColor = System.Drawing.Color.Transparent
        Me.lblServerPath.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblServerPath.ForeColor = System.Drawing.Color.DimGray
        Me.lblServerPath.Location = New System.Drawing.Point(29, 126)
        Me.lblServerPath.Name = "lblServerPath"
        Me.lblServerPath.Size = New System.Drawing.Size(80, 13)
        Me.lblServerPath.TabIndex = 12
        Me.lblServerPath.Text = "Server Path :"
        '
        'txtServerPath
        '
        Me.txtServerPath.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.txtServerPath.Location = New System.Drawing.Point(126, 122)
        Me.txtServerPath.Name = "txtServerPath"
        Me.txtServerPath.Size = New System.Drawing.Size(255, 22)
        Me.txtServerPath.TabIndex = 2
        '
        'lblDealerCode
        '
        Me.lblDealerCode.AutoSize = True
        Me.lblDealerCode.BackColor = System.Drawing.Color.Transparent
        Me.lblDealerCode.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblDealerCode.ForeColor = System.Drawing.Color.DimGray
        Me.lblDealerCode.Location = New System.Drawing.Point(29, 156)
        Me.lblDealerCode.Name = "lblDealerCode"
        Me.lblDealerCode.Size = New System.Drawing.Size(80, 13)
        Me.lblDealerCode.TabIndex = 13
        Me.lblDealerCode.Text = "Dealer Code :"
        '
        'txtDealerCode
        '
        Me.txtDealerCode.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.txtDealerCode.Location = New System.Drawing.Point(126, 152)
        Me.txtDealerCode.Name = "txtDealerCode"
        Me.txtDealerCode.Size = New System.Drawing.Size(255, 22)
        Me.txtDealerCode.TabIndex = 3
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.Location = New System.Drawing.Point(29, 186)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(80, 13)
        Me.lblUserName.TabIndex = 14
        Me.lblUserName.Text = "User Name :"
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.txtUserName.Location = New System.Drawing.Point(126, 182)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(255, 22)
        Me.txtUserName.TabIndex = 4
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblPassword.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblPassword.ForeColor = System.Drawing.Color.DimGray
        Me.lblPassword.Location = New System.Drawing.Point(29, 216)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(80, 13)
        Me.lblPassword.TabIndex = 15
        Me.lblPassword.Text = "Password :"
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.txtPassword.Location = New System.Drawing.Point(126, 212)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(255, 22)
        Me.txtPassword.TabIndex = 5
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblHeading.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.Black
        Me.lblHeading.Location = New System.Drawing.Point(12, 41)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(110, 32)
        Me.lblHeading.TabIndex = 20
        Me.lblHeading.Text = "Authorise"
        '
        'btnAuthorise
        '
        Me.btnAuthorise.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnAuthorise.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnAuthorise.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAuthorise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthorise.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuthorise.ForeColor = System.Drawing.Color.White
        Me.btnAuthorise.Location = New System.Drawing.Point(161, 256)
        Me.btnAuthorise.Name = "btnAuthorise"
        Me.btnAuthorise.Size = New System.Drawing.Size(105, 34)
        Me.btnAuthorise.TabIndex = 6
        Me.btnAuthorise.Text = "Authorise"
        Me.btnAuthorise.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(276, 256)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(105, 34)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmAuthorise
        '
        Me.AcceptButton = Me.btnAuthorise
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(410, 312)
        Me.Controls.Add(Me.lblHeading)
        Me.Controls.Add(Me.lblProfileName)
        Me.Controls.Add(Me.txtProfileName)
        Me.Controls.Add(Me.lblServerPath)
        Me.Controls.Add(Me.txtServerPath)
        Me.Controls.Add(Me.lblDealerCode)
        Me.Controls.Add(Me.txtDealerCode)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnAuthorise)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "frmAuthorise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calritro Email Import - authorise"
        Me.pnlTitleBar.ResumeLayout(False)
        Me.pnlTitleBar.PerformLayout()
        CType(Me.pbMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRestore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProfileName As System.Windows.Forms.Label
    Friend WithEvents txtProfileName As System.Windows.Forms.TextBox
    Friend WithEvents lblServerPath As System.Windows.Forms.Label
    Friend WithEvents txtServerPath As System.Windows.Forms.TextBox
    Friend WithEvents lblDealerCode As System.Windows.Forms.Label
    Friend WithEvents txtDealerCode As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents btnAuthorise As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
